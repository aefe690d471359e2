Namespace GESTIONE_COMMESSEDataSetTableAdapters
    
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.ComponentModel.DataObjectAttribute(true),  _
     System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Commesse_BeltarenTableAdapter
        Inherits System.ComponentModel.Component
        
        Private WithEvents _adapter As System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As System.Data.SqlClient.SqlConnection
        
        Private _transaction As System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Commesse_Beltaren"
            tableMapping.ColumnMappings.Add("ID_Commessa", "ID_Commessa")
            tableMapping.ColumnMappings.Add("Sigla_Commessa_Beltaren", "Sigla_Commessa_Beltaren")
            tableMapping.ColumnMappings.Add("Sigla_Commessa_Cliente", "Sigla_Commessa_Cliente")
            tableMapping.ColumnMappings.Add("ID_CLiente", "ID_CLiente")
            tableMapping.ColumnMappings.Add("Data_Acquisizione", "Data_Acquisizione")
            tableMapping.ColumnMappings.Add("Tipo", "Tipo")
            tableMapping.ColumnMappings.Add("Capo_Commessa", "Capo_Commessa")
            tableMapping.ColumnMappings.Add("Capo_Comm_Aggiunto", "Capo_Comm_Aggiunto")
            tableMapping.ColumnMappings.Add("Capo_Squadra", "Capo_Squadra")
            tableMapping.ColumnMappings.Add("Capo_Squadra_Aggiunto", "Capo_Squadra_Aggiunto")
            tableMapping.ColumnMappings.Add("Ore_Preventivate", "Ore_Preventivate")
            tableMapping.ColumnMappings.Add("importo_Base_Ordine_Cliente", "importo_Base_Ordine_Cliente")
            tableMapping.ColumnMappings.Add("num_Ordine", "num_Ordine")
            tableMapping.ColumnMappings.Add("inizio_lavori", "inizio_lavori")
            tableMapping.ColumnMappings.Add("fine_lavori", "fine_lavori")
            tableMapping.ColumnMappings.Add("Strut_Creata", "Strut_Creata")
            tableMapping.ColumnMappings.Add("Aperta", "Aperta")
            tableMapping.ColumnMappings.Add("Sede", "Sede")
            tableMapping.ColumnMappings.Add("Riferimento1", "Riferimento1")
            tableMapping.ColumnMappings.Add("Qualifica1", "Qualifica1")
            tableMapping.ColumnMappings.Add("Riferimento2", "Riferimento2")
            tableMapping.ColumnMappings.Add("Qualifica2", "Qualifica2")
            tableMapping.ColumnMappings.Add("Riferimento3", "Riferimento3")
            tableMapping.ColumnMappings.Add("Qualifica3", "Qualifica3")
            tableMapping.ColumnMappings.Add("Riferimento4", "Riferimento4")
            tableMapping.ColumnMappings.Add("Qualifica4", "Qualifica4")
            tableMapping.ColumnMappings.Add("Anno", "Anno")
            tableMapping.ColumnMappings.Add("Cartella_Anno", "Cartella_Anno")
            tableMapping.ColumnMappings.Add("Posizionamento", "Posizionamento")
            tableMapping.ColumnMappings.Add("Note", "Note")
            tableMapping.ColumnMappings.Add("Priorità", "Priorità")
            tableMapping.ColumnMappings.Add("UbicazMag", "UbicazMag")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[Commesse_Beltaren] WHERE (([ID_Commessa] = @Original_ID_Commessa) AND ([Sigla_Commessa_Beltaren] = @Original_Sigla_Commessa_Beltaren) AND ([Sigla_Commessa_Cliente] = @Original_Sigla_Commessa_Cliente) AND ([ID_CLiente] = @Original_ID_CLiente) AND ((@IsNull_Data_Acquisizione = 1 AND [Data_Acquisizione] IS NULL) OR ([Data_Acquisizione] = @Original_Data_Acquisizione)) AND ((@IsNull_Tipo = 1 AND [Tipo] IS NULL) OR ([Tipo] = @Original_Tipo)) AND ([Capo_Commessa] = @Original_Capo_Commessa) AND ((@IsNull_Capo_Comm_Aggiunto = 1 AND [Capo_Comm_Aggiunto] IS NULL) OR ([Capo_Comm_Aggiunto] = @Original_Capo_Comm_Aggiunto)) AND ((@IsNull_Capo_Squadra = 1 AND [Capo_Squadra] IS NULL) OR ([Capo_Squadra] = @Original_Capo_Squadra)) AND ((@IsNull_Capo_Squadra_Aggiunto = 1 AND [Capo_Squadra_Aggiunto] IS NULL) OR ([Capo_Squadra_Aggiunto] = @Original_Capo_Squadra_Aggiunto)) AND ((@IsNull_Ore_Preventivate = 1 AND [Ore_Preventivate] IS NULL) OR ([Ore_Preventivate] = @Original_Ore_Preventivate)) AND ((@IsNull_importo_Base_Ordine_Cliente = 1 AND [importo_Base_Ordine_Cliente] IS NULL) OR ([importo_Base_Ordine_Cliente] = @Original_importo_Base_Ordine_Cliente)) AND ((@IsNull_num_Ordine = 1 AND [num_Ordine] IS NULL) OR ([num_Ordine] = @Original_num_Ordine)) AND ((@IsNull_inizio_lavori = 1 AND [inizio_lavori] IS NULL) OR ([inizio_lavori] = @Original_inizio_lavori)) AND ((@IsNull_fine_lavori = 1 AND [fine_lavori] IS NULL) OR ([fine_lavori] = @Original_fine_lavori)) AND ((@IsNull_Strut_Creata = 1 AND [Strut_Creata] IS NULL) OR ([Strut_Creata] = @Original_Strut_Creata)) AND ((@IsNull_Aperta = 1 AND [Aperta] IS NULL) OR ([Aperta] = @Original_Aperta)) AND ([Sede] = @Original_Sede) AND ((@IsNull_Riferimento1 = 1 AND [Riferimento1] IS NULL) OR ([Riferimento1] = @Original_Riferimento1)) AND ((@IsNull_Qualifica1 = 1 AND [Qualifica1] IS NULL) OR ([Qualifica1] = @Original_Qualifica1)) AND ((@IsNull_Riferimento2 = 1 AND [Riferimento2] IS NULL) OR ([Riferimento2] = @Original_Riferimento2)) AND ((@IsNull_Qualifica2 = 1 AND [Qualifica2] IS NULL) OR ([Qualifica2] = @Original_Qualifica2)) AND ((@IsNull_Riferimento3 = 1 AND [Riferimento3] IS NULL) OR ([Riferimento3] = @Original_Riferimento3)) AND ((@IsNull_Qualifica3 = 1 AND [Qualifica3] IS NULL) OR ([Qualifica3] = @Original_Qualifica3)) AND ((@IsNull_Riferimento4 = 1 AND [Riferimento4] IS NULL) OR ([Riferimento4] = @Original_Riferimento4)) AND ((@IsNull_Qualifica4 = 1 AND [Qualifica4] IS NULL) OR ([Qualifica4] = @Original_Qualifica4)) AND ((@IsNull_Anno = 1 AND [Anno] IS NULL) OR ([Anno] = @Original_Anno)) AND ((@IsNull_Cartella_Anno = 1 AND [Cartella_Anno] IS NULL) OR ([Cartella_Anno] = @Original_Cartella_Anno)) AND ((@IsNull_Priorità = 1 AND [Priorità] IS NULL) OR ([Priorità] = @Original_Priorità)) AND ((@IsNull_UbicazMag = 1 AND [UbicazMag] IS NULL) OR ([UbicazMag] = @Original_UbicazMag)))"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ID_Commessa", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "ID_Commessa", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Sigla_Commessa_Beltaren", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Sigla_Commessa_Beltaren", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Sigla_Commessa_Cliente", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Sigla_Commessa_Cliente", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ID_CLiente", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "ID_CLiente", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Data_Acquisizione", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Data_Acquisizione", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Data_Acquisizione", System.Data.SqlDbType.[Date], 0, System.Data.ParameterDirection.Input, 0, 0, "Data_Acquisizione", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Tipo", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Tipo", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Tipo", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Tipo", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Capo_Commessa", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Capo_Commessa", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Capo_Comm_Aggiunto", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Capo_Comm_Aggiunto", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Capo_Comm_Aggiunto", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Capo_Comm_Aggiunto", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Capo_Squadra", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Capo_Squadra", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Capo_Squadra", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Capo_Squadra", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Capo_Squadra_Aggiunto", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Capo_Squadra_Aggiunto", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Capo_Squadra_Aggiunto", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Capo_Squadra_Aggiunto", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Ore_Preventivate", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Ore_Preventivate", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Ore_Preventivate", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Ore_Preventivate", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_importo_Base_Ordine_Cliente", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "importo_Base_Ordine_Cliente", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_importo_Base_Ordine_Cliente", System.Data.SqlDbType.Money, 0, System.Data.ParameterDirection.Input, 0, 0, "importo_Base_Ordine_Cliente", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_num_Ordine", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "num_Ordine", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_num_Ordine", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "num_Ordine", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_inizio_lavori", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "inizio_lavori", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_inizio_lavori", System.Data.SqlDbType.[Date], 0, System.Data.ParameterDirection.Input, 0, 0, "inizio_lavori", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_fine_lavori", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "fine_lavori", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_fine_lavori", System.Data.SqlDbType.[Date], 0, System.Data.ParameterDirection.Input, 0, 0, "fine_lavori", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Strut_Creata", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Strut_Creata", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Strut_Creata", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "Strut_Creata", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Aperta", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Aperta", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Aperta", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "Aperta", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Sede", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Sede", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Riferimento1", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Riferimento1", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Riferimento1", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Riferimento1", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Qualifica1", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Qualifica1", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Qualifica1", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Qualifica1", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Riferimento2", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Riferimento2", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Riferimento2", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Riferimento2", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Qualifica2", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Qualifica2", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Qualifica2", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Qualifica2", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Riferimento3", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Riferimento3", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Riferimento3", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Riferimento3", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Qualifica3", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Qualifica3", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Qualifica3", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Qualifica3", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Riferimento4", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Riferimento4", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Riferimento4", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Riferimento4", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Qualifica4", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Qualifica4", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Qualifica4", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Qualifica4", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Anno", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Anno", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Anno", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Anno", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Cartella_Anno", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Cartella_Anno", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Cartella_Anno", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "Cartella_Anno", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Priorità", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Priorità", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Priorità", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Priorità", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_UbicazMag", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "UbicazMag", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_UbicazMag", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "UbicazMag", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[Commesse_Beltaren] ([Sigla_Commessa_Beltaren], [Sigla_Commessa_Cliente], [ID_CLiente], [Data_Acquisizione], [Tipo], [Capo_Commessa], [Capo_Comm_Aggiunto], [Capo_Squadra], [Capo_Squadra_Aggiunto], [Ore_Preventivate], [importo_Base_Ordine_Cliente], [num_Ordine], [inizio_lavori], [fine_lavori], [Strut_Creata], [Aperta], [Sede], [Riferimento1], [Qualifica1], [Riferimento2], [Qualifica2], [Riferimento3], [Qualifica3], [Riferimento4], [Qualifica4], [Anno], [Cartella_Anno], [Posizionamento], [Note], [Priorità], [UbicazMag]) VALUES (@Sigla_Commessa_Beltaren, @Sigla_Commessa_Cliente, @ID_CLiente, @Data_Acquisizione, @Tipo, @Capo_Commessa, @Capo_Comm_Aggiunto, @Capo_Squadra, @Capo_Squadra_Aggiunto, @Ore_Preventivate, @importo_Base_Ordine_Cliente, @num_Ordine, @inizio_lavori, @fine_lavori, @Strut_Creata, @Aperta, @Sede, @Riferimento1, @Qualifica1, @Riferimento2, @Qualifica2, @Riferimento3, @Qualifica3, @Riferimento4, @Qualifica4, @Anno, @Cartella_Anno, @Posizionamento, @Note, @Priorità, @UbicazMag);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "SELECT ID_Commessa, Sigla_Commessa_Beltaren, Sigla_Commessa_Cliente, ID_CLiente, Data_Acquisizione, Tipo, Capo_Commessa, Capo_Comm_Aggiunto, Capo_Squadra, Capo_Squadra_Aggiunto, Ore_Preventivate, importo_Base_Ordine_Cliente, num_Ordine, inizio_lavori, fine_lavori, Strut_Creata, Aperta, Sede, Riferimento1, Qualifica1, Riferimento2, Qualifica2, Riferimento3, Qualifica3, Riferimento4, Qualifica4, Anno, Cartella_Anno, Posizionamento, Note, Priorità, UbicazMag FROM Commesse_Beltaren WHERE (ID_Commessa = SCOPE_IDENTITY())"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Sigla_Commessa_Beltaren", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Sigla_Commessa_Beltaren", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Sigla_Commessa_Cliente", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Sigla_Commessa_Cliente", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ID_CLiente", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "ID_CLiente", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Data_Acquisizione", System.Data.SqlDbType.[Date], 0, System.Data.ParameterDirection.Input, 0, 0, "Data_Acquisizione", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Tipo", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Tipo", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Capo_Commessa", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Capo_Commessa", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Capo_Comm_Aggiunto", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Capo_Comm_Aggiunto", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Capo_Squadra", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Capo_Squadra", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Capo_Squadra_Aggiunto", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Capo_Squadra_Aggiunto", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Ore_Preventivate", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Ore_Preventivate", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@importo_Base_Ordine_Cliente", System.Data.SqlDbType.Money, 0, System.Data.ParameterDirection.Input, 0, 0, "importo_Base_Ordine_Cliente", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@num_Ordine", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "num_Ordine", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@inizio_lavori", System.Data.SqlDbType.[Date], 0, System.Data.ParameterDirection.Input, 0, 0, "inizio_lavori", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fine_lavori", System.Data.SqlDbType.[Date], 0, System.Data.ParameterDirection.Input, 0, 0, "fine_lavori", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Strut_Creata", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "Strut_Creata", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Aperta", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "Aperta", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Sede", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Sede", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Riferimento1", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Riferimento1", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Qualifica1", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Qualifica1", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Riferimento2", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Riferimento2", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Qualifica2", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Qualifica2", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Riferimento3", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Riferimento3", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Qualifica3", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Qualifica3", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Riferimento4", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Riferimento4", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Qualifica4", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Qualifica4", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Anno", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Anno", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Cartella_Anno", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "Cartella_Anno", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Posizionamento", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Posizionamento", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Note", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Note", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Priorità", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Priorità", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@UbicazMag", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "UbicazMag", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[Commesse_Beltaren] SET [Sigla_Commessa_Beltaren] = @Sigla_Commessa_Beltaren, [Sigla_Commessa_Cliente] = @Sigla_Commessa_Cliente, [ID_CLiente] = @ID_CLiente, [Data_Acquisizione] = @Data_Acquisizione, [Tipo] = @Tipo, [Capo_Commessa] = @Capo_Commessa, [Capo_Comm_Aggiunto] = @Capo_Comm_Aggiunto, [Capo_Squadra] = @Capo_Squadra, [Capo_Squadra_Aggiunto] = @Capo_Squadra_Aggiunto, [Ore_Preventivate] = @Ore_Preventivate, [importo_Base_Ordine_Cliente] = @importo_Base_Ordine_Cliente, [num_Ordine] = @num_Ordine, [inizio_lavori] = @inizio_lavori, [fine_lavori] = @fine_lavori, [Strut_Creata] = @Strut_Creata, [Aperta] = @Aperta, [Sede] = @Sede, [Riferimento1] = @Riferimento1, [Qualifica1] = @Qualifica1, [Riferimento2] = @Riferimento2, [Qualifica2] = @Qualifica2, [Riferimento3] = @Riferimento3, [Qualifica3] = @Qualifica3, [Riferimento4] = @Riferimento4, [Qualifica4] = @Qualifica4, [Anno] = @Anno, [Cartella_Anno] = @Cartella_Anno, [Posizionamento] = @Posizionamento, [Note] = @Note, [Priorità] = @Priorità, [UbicazMag] = @UbicazMag WHERE (([ID_Commessa] = @Original_ID_Commessa) AND ([Sigla_Commessa_Beltaren] = @Original_Sigla_Commessa_Beltaren) AND ([Sigla_Commessa_Cliente] = @Original_Sigla_Commessa_Cliente) AND ([ID_CLiente] = @Original_ID_CLiente) AND ((@IsNull_Data_Acquisizione = 1 AND [Data_Acquisizione] IS NULL) OR ([Data_Acquisizione] = @Original_Data_Acquisizione)) AND ((@IsNull_Tipo = 1 AND [Tipo] IS NULL) OR ([Tipo] = @Original_Tipo)) AND ([Capo_Commessa] = @Original_Capo_Commessa) AND ((@IsNull_Capo_Comm_Aggiunto = 1 AND [Capo_Comm_Aggiunto] IS NULL) OR ([Capo_Comm_Aggiunto] = @Original_Capo_Comm_Aggiunto)) AND ((@IsNull_Capo_Squadra = 1 AND [Capo_Squadra] IS NULL) OR ([Capo_Squadra] = @Original_Capo_Squadra)) AND ((@IsNull_Capo_Squadra_Aggiunto = 1 AND [Capo_Squadra_Aggiunto] IS NULL) OR ([Capo_Squadra_Aggiunto] = @Original_Capo_Squadra_Aggiunto)) AND ((@IsNull_Ore_Preventivate = 1 AND [Ore_Preventivate] IS NULL) OR ([Ore_Preventivate] = @Original_Ore_Preventivate)) AND ((@IsNull_importo_Base_Ordine_Cliente = 1 AND [importo_Base_Ordine_Cliente] IS NULL) OR ([importo_Base_Ordine_Cliente] = @Original_importo_Base_Ordine_Cliente)) AND ((@IsNull_num_Ordine = 1 AND [num_Ordine] IS NULL) OR ([num_Ordine] = @Original_num_Ordine)) AND ((@IsNull_inizio_lavori = 1 AND [inizio_lavori] IS NULL) OR ([inizio_lavori] = @Original_inizio_lavori)) AND ((@IsNull_fine_lavori = 1 AND [fine_lavori] IS NULL) OR ([fine_lavori] = @Original_fine_lavori)) AND ((@IsNull_Strut_Creata = 1 AND [Strut_Creata] IS NULL) OR ([Strut_Creata] = @Original_Strut_Creata)) AND ((@IsNull_Aperta = 1 AND [Aperta] IS NULL) OR ([Aperta] = @Original_Aperta)) AND ([Sede] = @Original_Sede) AND ((@IsNull_Riferimento1 = 1 AND [Riferimento1] IS NULL) OR ([Riferimento1] = @Original_Riferimento1)) AND ((@IsNull_Qualifica1 = 1 AND [Qualifica1] IS NULL) OR ([Qualifica1] = @Original_Qualifica1)) AND ((@IsNull_Riferimento2 = 1 AND [Riferimento2] IS NULL) OR ([Riferimento2] = @Original_Riferimento2)) AND ((@IsNull_Qualifica2 = 1 AND [Qualifica2] IS NULL) OR ([Qualifica2] = @Original_Qualifica2)) AND ((@IsNull_Riferimento3 = 1 AND [Riferimento3] IS NULL) OR ([Riferimento3] = @Original_Riferimento3)) AND ((@IsNull_Qualifica3 = 1 AND [Qualifica3] IS NULL) OR ([Qualifica3] = @Original_Qualifica3)) AND ((@IsNull_Riferimento4 = 1 AND [Riferimento4] IS NULL) OR ([Riferimento4] = @Original_Riferimento4)) AND ((@IsNull_Qualifica4 = 1 AND [Qualifica4] IS NULL) OR ([Qualifica4] = @Original_Qualifica4)) AND ((@IsNull_Anno = 1 AND [Anno] IS NULL) OR ([Anno] = @Original_Anno)) AND ((@IsNull_Cartella_Anno = 1 AND [Cartella_Anno] IS NULL) OR ([Cartella_Anno] = @Original_Cartella_Anno)) AND ((@IsNull_Priorità = 1 AND [Priorità] IS NULL) OR ([Priorità] = @Original_Priorità)) AND ((@IsNull_UbicazMag = 1 AND [UbicazMag] IS NULL) OR ([UbicazMag] = @Original_UbicazMag)));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "SELECT ID_Commessa, Sigla_Commessa_Beltaren, Sigla_Commessa_Cliente, ID_CLiente, Data_Acquisizione, Tipo, Capo_Commessa, Capo_Comm_Aggiunto, Capo_Squadra, Capo_Squadra_Aggiunto, Ore_Preventivate, importo_Base_Ordine_Cliente, num_Ordine, inizio_lavori, fine_lavori, Strut_Creata, Aperta, Sede, Riferimento1, Qualifica1, Riferimento2, Qualifica2, Riferimento3, Qualifica3, Riferimento4, Qualifica4, Anno, Cartella_Anno, Posizionamento, Note, Priorità, UbicazMag FROM Commesse_Beltaren WHERE (ID_Commessa = @ID_Commessa)"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Sigla_Commessa_Beltaren", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Sigla_Commessa_Beltaren", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Sigla_Commessa_Cliente", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Sigla_Commessa_Cliente", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ID_CLiente", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "ID_CLiente", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Data_Acquisizione", System.Data.SqlDbType.[Date], 0, System.Data.ParameterDirection.Input, 0, 0, "Data_Acquisizione", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Tipo", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Tipo", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Capo_Commessa", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Capo_Commessa", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Capo_Comm_Aggiunto", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Capo_Comm_Aggiunto", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Capo_Squadra", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Capo_Squadra", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Capo_Squadra_Aggiunto", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Capo_Squadra_Aggiunto", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Ore_Preventivate", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Ore_Preventivate", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@importo_Base_Ordine_Cliente", System.Data.SqlDbType.Money, 0, System.Data.ParameterDirection.Input, 0, 0, "importo_Base_Ordine_Cliente", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@num_Ordine", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "num_Ordine", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@inizio_lavori", System.Data.SqlDbType.[Date], 0, System.Data.ParameterDirection.Input, 0, 0, "inizio_lavori", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@fine_lavori", System.Data.SqlDbType.[Date], 0, System.Data.ParameterDirection.Input, 0, 0, "fine_lavori", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Strut_Creata", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "Strut_Creata", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Aperta", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "Aperta", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Sede", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Sede", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Riferimento1", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Riferimento1", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Qualifica1", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Qualifica1", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Riferimento2", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Riferimento2", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Qualifica2", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Qualifica2", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Riferimento3", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Riferimento3", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Qualifica3", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Qualifica3", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Riferimento4", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Riferimento4", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Qualifica4", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Qualifica4", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Anno", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Anno", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Cartella_Anno", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "Cartella_Anno", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Posizionamento", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Posizionamento", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Note", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Note", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Priorità", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Priorità", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@UbicazMag", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "UbicazMag", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ID_Commessa", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "ID_Commessa", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Sigla_Commessa_Beltaren", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Sigla_Commessa_Beltaren", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Sigla_Commessa_Cliente", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "Sigla_Commessa_Cliente", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ID_CLiente", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "ID_CLiente", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Data_Acquisizione", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Data_Acquisizione", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Data_Acquisizione", System.Data.SqlDbType.[Date], 0, System.Data.ParameterDirection.Input, 0, 0, "Data_Acquisizione", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Tipo", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Tipo", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Tipo", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Tipo", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Capo_Commessa", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Capo_Commessa", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Capo_Comm_Aggiunto", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Capo_Comm_Aggiunto", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Capo_Comm_Aggiunto", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Capo_Comm_Aggiunto", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Capo_Squadra", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Capo_Squadra", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Capo_Squadra", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Capo_Squadra", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Capo_Squadra_Aggiunto", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Capo_Squadra_Aggiunto", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Capo_Squadra_Aggiunto", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Capo_Squadra_Aggiunto", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Ore_Preventivate", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Ore_Preventivate", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Ore_Preventivate", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Ore_Preventivate", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_importo_Base_Ordine_Cliente", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "importo_Base_Ordine_Cliente", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_importo_Base_Ordine_Cliente", System.Data.SqlDbType.Money, 0, System.Data.ParameterDirection.Input, 0, 0, "importo_Base_Ordine_Cliente", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_num_Ordine", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "num_Ordine", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_num_Ordine", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "num_Ordine", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_inizio_lavori", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "inizio_lavori", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_inizio_lavori", System.Data.SqlDbType.[Date], 0, System.Data.ParameterDirection.Input, 0, 0, "inizio_lavori", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_fine_lavori", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "fine_lavori", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_fine_lavori", System.Data.SqlDbType.[Date], 0, System.Data.ParameterDirection.Input, 0, 0, "fine_lavori", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Strut_Creata", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Strut_Creata", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Strut_Creata", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "Strut_Creata", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Aperta", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Aperta", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Aperta", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "Aperta", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Sede", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Sede", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Riferimento1", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Riferimento1", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Riferimento1", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Riferimento1", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Qualifica1", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Qualifica1", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Qualifica1", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Qualifica1", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Riferimento2", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Riferimento2", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Riferimento2", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Riferimento2", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Qualifica2", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Qualifica2", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Qualifica2", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Qualifica2", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Riferimento3", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Riferimento3", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Riferimento3", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Riferimento3", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Qualifica3", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Qualifica3", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Qualifica3", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Qualifica3", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Riferimento4", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Riferimento4", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Riferimento4", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Riferimento4", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Qualifica4", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Qualifica4", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Qualifica4", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Qualifica4", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Anno", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Anno", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Anno", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Anno", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Cartella_Anno", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Cartella_Anno", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Cartella_Anno", System.Data.SqlDbType.Bit, 0, System.Data.ParameterDirection.Input, 0, 0, "Cartella_Anno", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_Priorità", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Priorità", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Priorità", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "Priorità", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@IsNull_UbicazMag", System.Data.SqlDbType.Int, 0, System.Data.ParameterDirection.Input, 0, 0, "UbicazMag", System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_UbicazMag", System.Data.SqlDbType.VarChar, 0, System.Data.ParameterDirection.Input, 0, 0, "UbicazMag", System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ID_Commessa", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, 0, 0, "ID_Commessa", System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.GESTIONE_COMMESSEConnectionString
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT ID_Commessa, Sigla_Commessa_Beltaren, Sigla_Commessa_Cliente, ID_CLiente, Data_Acquisizione, Tipo, Capo_Commessa, Capo_Comm_Aggiunto, Capo_Squadra, Capo_Squadra_Aggiunto, Ore_Preventivate, importo_Base_Ordine_Cliente, num_Ordine, inizio_lavori, fine_lavori, Strut_Creata, Aperta, Sede, Riferimento1, Qualifica1, Riferimento2, Qualifica2, Riferimento3, Qualifica3, Riferimento4, Qualifica4, Anno, Cartella_Anno, Posizionamento, Note, Priorità, UbicazMag FROM dbo.Commesse_Beltaren"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As GESTIONE_COMMESSEDataSet.Commesse_BeltarenDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As GESTIONE_COMMESSEDataSet.Commesse_BeltarenDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As GESTIONE_COMMESSEDataSet.Commesse_BeltarenDataTable = New GESTIONE_COMMESSEDataSet.Commesse_BeltarenDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As GESTIONE_COMMESSEDataSet.Commesse_BeltarenDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As GESTIONE_COMMESSEDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "Commesse_Beltaren")
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New System.Data.DataRow() {dataRow})
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete( _
                    ByVal Original_ID_Commessa As Integer,  _
                    ByVal Original_Sigla_Commessa_Beltaren As String,  _
                    ByVal Original_Sigla_Commessa_Cliente As String,  _
                    ByVal Original_ID_CLiente As Integer,  _
                    ByVal Original_Data_Acquisizione As System.Nullable(Of Date),  _
                    ByVal Original_Tipo As System.Nullable(Of Integer),  _
                    ByVal Original_Capo_Commessa As Integer,  _
                    ByVal Original_Capo_Comm_Aggiunto As System.Nullable(Of Integer),  _
                    ByVal Original_Capo_Squadra As System.Nullable(Of Integer),  _
                    ByVal Original_Capo_Squadra_Aggiunto As System.Nullable(Of Integer),  _
                    ByVal Original_Ore_Preventivate As System.Nullable(Of Integer),  _
                    ByVal Original_importo_Base_Ordine_Cliente As System.Nullable(Of Decimal),  _
                    ByVal Original_num_Ordine As String,  _
                    ByVal Original_inizio_lavori As System.Nullable(Of Date),  _
                    ByVal Original_fine_lavori As System.Nullable(Of Date),  _
                    ByVal Original_Strut_Creata As System.Nullable(Of Boolean),  _
                    ByVal Original_Aperta As System.Nullable(Of Boolean),  _
                    ByVal Original_Sede As Integer,  _
                    ByVal Original_Riferimento1 As System.Nullable(Of Integer),  _
                    ByVal Original_Qualifica1 As System.Nullable(Of Integer),  _
                    ByVal Original_Riferimento2 As System.Nullable(Of Integer),  _
                    ByVal Original_Qualifica2 As System.Nullable(Of Integer),  _
                    ByVal Original_Riferimento3 As System.Nullable(Of Integer),  _
                    ByVal Original_Qualifica3 As System.Nullable(Of Integer),  _
                    ByVal Original_Riferimento4 As System.Nullable(Of Integer),  _
                    ByVal Original_Qualifica4 As System.Nullable(Of Integer),  _
                    ByVal Original_Anno As System.Nullable(Of Integer),  _
                    ByVal Original_Cartella_Anno As System.Nullable(Of Boolean),  _
                    ByVal Original_Priorità As System.Nullable(Of Integer),  _
                    ByVal Original_UbicazMag As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_ID_Commessa,Integer)
            If (Original_Sigla_Commessa_Beltaren Is Nothing) Then
                Throw New System.ArgumentNullException("Original_Sigla_Commessa_Beltaren")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Sigla_Commessa_Beltaren,String)
            End If
            If (Original_Sigla_Commessa_Cliente Is Nothing) Then
                Throw New System.ArgumentNullException("Original_Sigla_Commessa_Cliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Sigla_Commessa_Cliente,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_ID_CLiente,Integer)
            If (Original_Data_Acquisizione.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Data_Acquisizione.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(5).Value = System.DBNull.Value
            End If
            If (Original_Tipo.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Tipo.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = System.DBNull.Value
            End If
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Capo_Commessa,Integer)
            If (Original_Capo_Comm_Aggiunto.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Capo_Comm_Aggiunto.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = System.DBNull.Value
            End If
            If (Original_Capo_Squadra.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Capo_Squadra.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = System.DBNull.Value
            End If
            If (Original_Capo_Squadra_Aggiunto.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Capo_Squadra_Aggiunto.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = System.DBNull.Value
            End If
            If (Original_Ore_Preventivate.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Ore_Preventivate.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = System.DBNull.Value
            End If
            If (Original_importo_Base_Ordine_Cliente.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_importo_Base_Ordine_Cliente.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = System.DBNull.Value
            End If
            If (Original_num_Ordine Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_num_Ordine,String)
            End If
            If (Original_inizio_lavori.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_inizio_lavori.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = System.DBNull.Value
            End If
            If (Original_fine_lavori.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_fine_lavori.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = System.DBNull.Value
            End If
            If (Original_Strut_Creata.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_Strut_Creata.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = System.DBNull.Value
            End If
            If (Original_Aperta.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_Aperta.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = System.DBNull.Value
            End If
            Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_Sede,Integer)
            If (Original_Riferimento1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_Riferimento1.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(31).Value = System.DBNull.Value
            End If
            If (Original_Qualifica1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_Qualifica1.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(33).Value = System.DBNull.Value
            End If
            If (Original_Riferimento2.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_Riferimento2.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(35).Value = System.DBNull.Value
            End If
            If (Original_Qualifica2.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_Qualifica2.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(37).Value = System.DBNull.Value
            End If
            If (Original_Riferimento3.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(38).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(Original_Riferimento3.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(38).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(39).Value = System.DBNull.Value
            End If
            If (Original_Qualifica3.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(40).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(Original_Qualifica3.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(40).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(41).Value = System.DBNull.Value
            End If
            If (Original_Riferimento4.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(Original_Riferimento4.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(43).Value = System.DBNull.Value
            End If
            If (Original_Qualifica4.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(Original_Qualifica4.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(45).Value = System.DBNull.Value
            End If
            If (Original_Anno.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(46).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(Original_Anno.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(46).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(47).Value = System.DBNull.Value
            End If
            If (Original_Cartella_Anno.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(48).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(Original_Cartella_Anno.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(48).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(49).Value = System.DBNull.Value
            End If
            If (Original_Priorità.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(50).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(51).Value = CType(Original_Priorità.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(50).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(51).Value = System.DBNull.Value
            End If
            If (Original_UbicazMag Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(52).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(53).Value = System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(52).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(53).Value = CType(Original_UbicazMag,String)
            End If
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal Sigla_Commessa_Beltaren As String,  _
                    ByVal Sigla_Commessa_Cliente As String,  _
                    ByVal ID_CLiente As Integer,  _
                    ByVal Data_Acquisizione As System.Nullable(Of Date),  _
                    ByVal Tipo As System.Nullable(Of Integer),  _
                    ByVal Capo_Commessa As Integer,  _
                    ByVal Capo_Comm_Aggiunto As System.Nullable(Of Integer),  _
                    ByVal Capo_Squadra As System.Nullable(Of Integer),  _
                    ByVal Capo_Squadra_Aggiunto As System.Nullable(Of Integer),  _
                    ByVal Ore_Preventivate As System.Nullable(Of Integer),  _
                    ByVal importo_Base_Ordine_Cliente As System.Nullable(Of Decimal),  _
                    ByVal num_Ordine As String,  _
                    ByVal inizio_lavori As System.Nullable(Of Date),  _
                    ByVal fine_lavori As System.Nullable(Of Date),  _
                    ByVal Strut_Creata As System.Nullable(Of Boolean),  _
                    ByVal Aperta As System.Nullable(Of Boolean),  _
                    ByVal Sede As Integer,  _
                    ByVal Riferimento1 As System.Nullable(Of Integer),  _
                    ByVal Qualifica1 As System.Nullable(Of Integer),  _
                    ByVal Riferimento2 As System.Nullable(Of Integer),  _
                    ByVal Qualifica2 As System.Nullable(Of Integer),  _
                    ByVal Riferimento3 As System.Nullable(Of Integer),  _
                    ByVal Qualifica3 As System.Nullable(Of Integer),  _
                    ByVal Riferimento4 As System.Nullable(Of Integer),  _
                    ByVal Qualifica4 As System.Nullable(Of Integer),  _
                    ByVal Anno As System.Nullable(Of Integer),  _
                    ByVal Cartella_Anno As System.Nullable(Of Boolean),  _
                    ByVal Posizionamento As String,  _
                    ByVal Note As String,  _
                    ByVal Priorità As System.Nullable(Of Integer),  _
                    ByVal UbicazMag As String) As Integer
            If (Sigla_Commessa_Beltaren Is Nothing) Then
                Throw New System.ArgumentNullException("Sigla_Commessa_Beltaren")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Sigla_Commessa_Beltaren,String)
            End If
            If (Sigla_Commessa_Cliente Is Nothing) Then
                Throw New System.ArgumentNullException("Sigla_Commessa_Cliente")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Sigla_Commessa_Cliente,String)
            End If
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(ID_CLiente,Integer)
            If (Data_Acquisizione.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Data_Acquisizione.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = System.DBNull.Value
            End If
            If (Tipo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Tipo.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Capo_Commessa,Integer)
            If (Capo_Comm_Aggiunto.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Capo_Comm_Aggiunto.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = System.DBNull.Value
            End If
            If (Capo_Squadra.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Capo_Squadra.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = System.DBNull.Value
            End If
            If (Capo_Squadra_Aggiunto.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Capo_Squadra_Aggiunto.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = System.DBNull.Value
            End If
            If (Ore_Preventivate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Ore_Preventivate.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = System.DBNull.Value
            End If
            If (importo_Base_Ordine_Cliente.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(importo_Base_Ordine_Cliente.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = System.DBNull.Value
            End If
            If (num_Ordine Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(num_Ordine,String)
            End If
            If (inizio_lavori.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(inizio_lavori.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = System.DBNull.Value
            End If
            If (fine_lavori.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(fine_lavori.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = System.DBNull.Value
            End If
            If (Strut_Creata.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Strut_Creata.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = System.DBNull.Value
            End If
            If (Aperta.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Aperta.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(Sede,Integer)
            If (Riferimento1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Riferimento1.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = System.DBNull.Value
            End If
            If (Qualifica1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Qualifica1.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = System.DBNull.Value
            End If
            If (Riferimento2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(Riferimento2.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = System.DBNull.Value
            End If
            If (Qualifica2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Qualifica2.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = System.DBNull.Value
            End If
            If (Riferimento3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(Riferimento3.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = System.DBNull.Value
            End If
            If (Qualifica3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(Qualifica3.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = System.DBNull.Value
            End If
            If (Riferimento4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(Riferimento4.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = System.DBNull.Value
            End If
            If (Qualifica4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(Qualifica4.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = System.DBNull.Value
            End If
            If (Anno.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Anno.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = System.DBNull.Value
            End If
            If (Cartella_Anno.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(Cartella_Anno.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = System.DBNull.Value
            End If
            If (Posizionamento Is Nothing) Then
                Throw New System.ArgumentNullException("Posizionamento")
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(Posizionamento,String)
            End If
            If (Note Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(Note,String)
            End If
            If (Priorità.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(Priorità.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = System.DBNull.Value
            End If
            If (UbicazMag Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(UbicazMag,String)
            End If
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal Sigla_Commessa_Beltaren As String,  _
                    ByVal Sigla_Commessa_Cliente As String,  _
                    ByVal ID_CLiente As Integer,  _
                    ByVal Data_Acquisizione As System.Nullable(Of Date),  _
                    ByVal Tipo As System.Nullable(Of Integer),  _
                    ByVal Capo_Commessa As Integer,  _
                    ByVal Capo_Comm_Aggiunto As System.Nullable(Of Integer),  _
                    ByVal Capo_Squadra As System.Nullable(Of Integer),  _
                    ByVal Capo_Squadra_Aggiunto As System.Nullable(Of Integer),  _
                    ByVal Ore_Preventivate As System.Nullable(Of Integer),  _
                    ByVal importo_Base_Ordine_Cliente As System.Nullable(Of Decimal),  _
                    ByVal num_Ordine As String,  _
                    ByVal inizio_lavori As System.Nullable(Of Date),  _
                    ByVal fine_lavori As System.Nullable(Of Date),  _
                    ByVal Strut_Creata As System.Nullable(Of Boolean),  _
                    ByVal Aperta As System.Nullable(Of Boolean),  _
                    ByVal Sede As Integer,  _
                    ByVal Riferimento1 As System.Nullable(Of Integer),  _
                    ByVal Qualifica1 As System.Nullable(Of Integer),  _
                    ByVal Riferimento2 As System.Nullable(Of Integer),  _
                    ByVal Qualifica2 As System.Nullable(Of Integer),  _
                    ByVal Riferimento3 As System.Nullable(Of Integer),  _
                    ByVal Qualifica3 As System.Nullable(Of Integer),  _
                    ByVal Riferimento4 As System.Nullable(Of Integer),  _
                    ByVal Qualifica4 As System.Nullable(Of Integer),  _
                    ByVal Anno As System.Nullable(Of Integer),  _
                    ByVal Cartella_Anno As System.Nullable(Of Boolean),  _
                    ByVal Posizionamento As String,  _
                    ByVal Note As String,  _
                    ByVal Priorità As System.Nullable(Of Integer),  _
                    ByVal UbicazMag As String,  _
                    ByVal Original_ID_Commessa As Integer,  _
                    ByVal Original_Sigla_Commessa_Beltaren As String,  _
                    ByVal Original_Sigla_Commessa_Cliente As String,  _
                    ByVal Original_ID_CLiente As Integer,  _
                    ByVal Original_Data_Acquisizione As System.Nullable(Of Date),  _
                    ByVal Original_Tipo As System.Nullable(Of Integer),  _
                    ByVal Original_Capo_Commessa As Integer,  _
                    ByVal Original_Capo_Comm_Aggiunto As System.Nullable(Of Integer),  _
                    ByVal Original_Capo_Squadra As System.Nullable(Of Integer),  _
                    ByVal Original_Capo_Squadra_Aggiunto As System.Nullable(Of Integer),  _
                    ByVal Original_Ore_Preventivate As System.Nullable(Of Integer),  _
                    ByVal Original_importo_Base_Ordine_Cliente As System.Nullable(Of Decimal),  _
                    ByVal Original_num_Ordine As String,  _
                    ByVal Original_inizio_lavori As System.Nullable(Of Date),  _
                    ByVal Original_fine_lavori As System.Nullable(Of Date),  _
                    ByVal Original_Strut_Creata As System.Nullable(Of Boolean),  _
                    ByVal Original_Aperta As System.Nullable(Of Boolean),  _
                    ByVal Original_Sede As Integer,  _
                    ByVal Original_Riferimento1 As System.Nullable(Of Integer),  _
                    ByVal Original_Qualifica1 As System.Nullable(Of Integer),  _
                    ByVal Original_Riferimento2 As System.Nullable(Of Integer),  _
                    ByVal Original_Qualifica2 As System.Nullable(Of Integer),  _
                    ByVal Original_Riferimento3 As System.Nullable(Of Integer),  _
                    ByVal Original_Qualifica3 As System.Nullable(Of Integer),  _
                    ByVal Original_Riferimento4 As System.Nullable(Of Integer),  _
                    ByVal Original_Qualifica4 As System.Nullable(Of Integer),  _
                    ByVal Original_Anno As System.Nullable(Of Integer),  _
                    ByVal Original_Cartella_Anno As System.Nullable(Of Boolean),  _
                    ByVal Original_Priorità As System.Nullable(Of Integer),  _
                    ByVal Original_UbicazMag As String,  _
                    ByVal ID_Commessa As Integer) As Integer
            If (Sigla_Commessa_Beltaren Is Nothing) Then
                Throw New System.ArgumentNullException("Sigla_Commessa_Beltaren")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Sigla_Commessa_Beltaren,String)
            End If
            If (Sigla_Commessa_Cliente Is Nothing) Then
                Throw New System.ArgumentNullException("Sigla_Commessa_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Sigla_Commessa_Cliente,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(ID_CLiente,Integer)
            If (Data_Acquisizione.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Data_Acquisizione.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = System.DBNull.Value
            End If
            If (Tipo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Tipo.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Capo_Commessa,Integer)
            If (Capo_Comm_Aggiunto.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Capo_Comm_Aggiunto.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = System.DBNull.Value
            End If
            If (Capo_Squadra.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Capo_Squadra.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = System.DBNull.Value
            End If
            If (Capo_Squadra_Aggiunto.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Capo_Squadra_Aggiunto.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = System.DBNull.Value
            End If
            If (Ore_Preventivate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Ore_Preventivate.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = System.DBNull.Value
            End If
            If (importo_Base_Ordine_Cliente.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(importo_Base_Ordine_Cliente.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = System.DBNull.Value
            End If
            If (num_Ordine Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(num_Ordine,String)
            End If
            If (inizio_lavori.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(inizio_lavori.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = System.DBNull.Value
            End If
            If (fine_lavori.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(fine_lavori.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = System.DBNull.Value
            End If
            If (Strut_Creata.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Strut_Creata.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = System.DBNull.Value
            End If
            If (Aperta.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Aperta.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Sede,Integer)
            If (Riferimento1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Riferimento1.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = System.DBNull.Value
            End If
            If (Qualifica1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Qualifica1.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = System.DBNull.Value
            End If
            If (Riferimento2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Riferimento2.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = System.DBNull.Value
            End If
            If (Qualifica2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Qualifica2.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = System.DBNull.Value
            End If
            If (Riferimento3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Riferimento3.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = System.DBNull.Value
            End If
            If (Qualifica3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Qualifica3.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = System.DBNull.Value
            End If
            If (Riferimento4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Riferimento4.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = System.DBNull.Value
            End If
            If (Qualifica4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Qualifica4.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = System.DBNull.Value
            End If
            If (Anno.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Anno.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = System.DBNull.Value
            End If
            If (Cartella_Anno.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Cartella_Anno.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = System.DBNull.Value
            End If
            If (Posizionamento Is Nothing) Then
                Throw New System.ArgumentNullException("Posizionamento")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Posizionamento,String)
            End If
            If (Note Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Note,String)
            End If
            If (Priorità.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Priorità.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = System.DBNull.Value
            End If
            If (UbicazMag Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(UbicazMag,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_ID_Commessa,Integer)
            If (Original_Sigla_Commessa_Beltaren Is Nothing) Then
                Throw New System.ArgumentNullException("Original_Sigla_Commessa_Beltaren")
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_Sigla_Commessa_Beltaren,String)
            End If
            If (Original_Sigla_Commessa_Cliente Is Nothing) Then
                Throw New System.ArgumentNullException("Original_Sigla_Commessa_Cliente")
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_Sigla_Commessa_Cliente,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_ID_CLiente,Integer)
            If (Original_Data_Acquisizione.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_Data_Acquisizione.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(36).Value = System.DBNull.Value
            End If
            If (Original_Tipo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_Tipo.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(38).Value = System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_Capo_Commessa,Integer)
            If (Original_Capo_Comm_Aggiunto.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_Capo_Comm_Aggiunto.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(41).Value = System.DBNull.Value
            End If
            If (Original_Capo_Squadra.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_Capo_Squadra.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(43).Value = System.DBNull.Value
            End If
            If (Original_Capo_Squadra_Aggiunto.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_Capo_Squadra_Aggiunto.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(45).Value = System.DBNull.Value
            End If
            If (Original_Ore_Preventivate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_Ore_Preventivate.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(47).Value = System.DBNull.Value
            End If
            If (Original_importo_Base_Ordine_Cliente.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_importo_Base_Ordine_Cliente.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(49).Value = System.DBNull.Value
            End If
            If (Original_num_Ordine Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(51).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_num_Ordine,String)
            End If
            If (Original_inizio_lavori.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_inizio_lavori.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(53).Value = System.DBNull.Value
            End If
            If (Original_fine_lavori.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Original_fine_lavori.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(55).Value = System.DBNull.Value
            End If
            If (Original_Strut_Creata.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Original_Strut_Creata.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(57).Value = System.DBNull.Value
            End If
            If (Original_Aperta.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_Aperta.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(59).Value = System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_Sede,Integer)
            If (Original_Riferimento1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_Riferimento1.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = System.DBNull.Value
            End If
            If (Original_Qualifica1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_Qualifica1.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = System.DBNull.Value
            End If
            If (Original_Riferimento2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_Riferimento2.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = System.DBNull.Value
            End If
            If (Original_Qualifica2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_Qualifica2.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = System.DBNull.Value
            End If
            If (Original_Riferimento3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_Riferimento3.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = System.DBNull.Value
            End If
            If (Original_Qualifica3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_Qualifica3.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = System.DBNull.Value
            End If
            If (Original_Riferimento4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_Riferimento4.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = System.DBNull.Value
            End If
            If (Original_Qualifica4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_Qualifica4.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = System.DBNull.Value
            End If
            If (Original_Anno.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_Anno.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = System.DBNull.Value
            End If
            If (Original_Cartella_Anno.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_Cartella_Anno.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = System.DBNull.Value
            End If
            If (Original_Priorità.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_Priorità.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = System.DBNull.Value
            End If
            If (Original_UbicazMag Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_UbicazMag,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(85).Value = CType(ID_Commessa,Integer)
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal Sigla_Commessa_Beltaren As String,  _
                    ByVal Sigla_Commessa_Cliente As String,  _
                    ByVal ID_CLiente As Integer,  _
                    ByVal Data_Acquisizione As System.Nullable(Of Date),  _
                    ByVal Tipo As System.Nullable(Of Integer),  _
                    ByVal Capo_Commessa As Integer,  _
                    ByVal Capo_Comm_Aggiunto As System.Nullable(Of Integer),  _
                    ByVal Capo_Squadra As System.Nullable(Of Integer),  _
                    ByVal Capo_Squadra_Aggiunto As System.Nullable(Of Integer),  _
                    ByVal Ore_Preventivate As System.Nullable(Of Integer),  _
                    ByVal importo_Base_Ordine_Cliente As System.Nullable(Of Decimal),  _
                    ByVal num_Ordine As String,  _
                    ByVal inizio_lavori As System.Nullable(Of Date),  _
                    ByVal fine_lavori As System.Nullable(Of Date),  _
                    ByVal Strut_Creata As System.Nullable(Of Boolean),  _
                    ByVal Aperta As System.Nullable(Of Boolean),  _
                    ByVal Sede As Integer,  _
                    ByVal Riferimento1 As System.Nullable(Of Integer),  _
                    ByVal Qualifica1 As System.Nullable(Of Integer),  _
                    ByVal Riferimento2 As System.Nullable(Of Integer),  _
                    ByVal Qualifica2 As System.Nullable(Of Integer),  _
                    ByVal Riferimento3 As System.Nullable(Of Integer),  _
                    ByVal Qualifica3 As System.Nullable(Of Integer),  _
                    ByVal Riferimento4 As System.Nullable(Of Integer),  _
                    ByVal Qualifica4 As System.Nullable(Of Integer),  _
                    ByVal Anno As System.Nullable(Of Integer),  _
                    ByVal Cartella_Anno As System.Nullable(Of Boolean),  _
                    ByVal Posizionamento As String,  _
                    ByVal Note As String,  _
                    ByVal Priorità As System.Nullable(Of Integer),  _
                    ByVal UbicazMag As String,  _
                    ByVal Original_ID_Commessa As Integer,  _
                    ByVal Original_Sigla_Commessa_Beltaren As String,  _
                    ByVal Original_Sigla_Commessa_Cliente As String,  _
                    ByVal Original_ID_CLiente As Integer,  _
                    ByVal Original_Data_Acquisizione As System.Nullable(Of Date),  _
                    ByVal Original_Tipo As System.Nullable(Of Integer),  _
                    ByVal Original_Capo_Commessa As Integer,  _
                    ByVal Original_Capo_Comm_Aggiunto As System.Nullable(Of Integer),  _
                    ByVal Original_Capo_Squadra As System.Nullable(Of Integer),  _
                    ByVal Original_Capo_Squadra_Aggiunto As System.Nullable(Of Integer),  _
                    ByVal Original_Ore_Preventivate As System.Nullable(Of Integer),  _
                    ByVal Original_importo_Base_Ordine_Cliente As System.Nullable(Of Decimal),  _
                    ByVal Original_num_Ordine As String,  _
                    ByVal Original_inizio_lavori As System.Nullable(Of Date),  _
                    ByVal Original_fine_lavori As System.Nullable(Of Date),  _
                    ByVal Original_Strut_Creata As System.Nullable(Of Boolean),  _
                    ByVal Original_Aperta As System.Nullable(Of Boolean),  _
                    ByVal Original_Sede As Integer,  _
                    ByVal Original_Riferimento1 As System.Nullable(Of Integer),  _
                    ByVal Original_Qualifica1 As System.Nullable(Of Integer),  _
                    ByVal Original_Riferimento2 As System.Nullable(Of Integer),  _
                    ByVal Original_Qualifica2 As System.Nullable(Of Integer),  _
                    ByVal Original_Riferimento3 As System.Nullable(Of Integer),  _
                    ByVal Original_Qualifica3 As System.Nullable(Of Integer),  _
                    ByVal Original_Riferimento4 As System.Nullable(Of Integer),  _
                    ByVal Original_Qualifica4 As System.Nullable(Of Integer),  _
                    ByVal Original_Anno As System.Nullable(Of Integer),  _
                    ByVal Original_Cartella_Anno As System.Nullable(Of Boolean),  _
                    ByVal Original_Priorità As System.Nullable(Of Integer),  _
                    ByVal Original_UbicazMag As String) As Integer
            Return Me.Update(Sigla_Commessa_Beltaren, Sigla_Commessa_Cliente, ID_CLiente, Data_Acquisizione, Tipo, Capo_Commessa, Capo_Comm_Aggiunto, Capo_Squadra, Capo_Squadra_Aggiunto, Ore_Preventivate, importo_Base_Ordine_Cliente, num_Ordine, inizio_lavori, fine_lavori, Strut_Creata, Aperta, Sede, Riferimento1, Qualifica1, Riferimento2, Qualifica2, Riferimento3, Qualifica3, Riferimento4, Qualifica4, Anno, Cartella_Anno, Posizionamento, Note, Priorità, UbicazMag, Original_ID_Commessa, Original_Sigla_Commessa_Beltaren, Original_Sigla_Commessa_Cliente, Original_ID_CLiente, Original_Data_Acquisizione, Original_Tipo, Original_Capo_Commessa, Original_Capo_Comm_Aggiunto, Original_Capo_Squadra, Original_Capo_Squadra_Aggiunto, Original_Ore_Preventivate, Original_importo_Base_Ordine_Cliente, Original_num_Ordine, Original_inizio_lavori, Original_fine_lavori, Original_Strut_Creata, Original_Aperta, Original_Sede, Original_Riferimento1, Original_Qualifica1, Original_Riferimento2, Original_Qualifica2, Original_Riferimento3, Original_Qualifica3, Original_Riferimento4, Original_Qualifica4, Original_Anno, Original_Cartella_Anno, Original_Priorità, Original_UbicazMag, Original_ID_Commessa)
        End Function
    End Class
    
End Namespace
