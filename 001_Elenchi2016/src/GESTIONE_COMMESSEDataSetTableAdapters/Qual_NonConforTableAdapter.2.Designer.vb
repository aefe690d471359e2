Option Strict Off
Option Explicit On

Namespace GESTIONE_COMMESSEDataSetTableAdapters
    
    Partial Public Class Qual_NonConforTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal Tipo As String,  _
                    ByVal id_Comm As Global.System.Nullable(Of Integer),  _
                    ByVal idSito As Global.System.Nullable(Of Integer),  _
                    ByVal ParA_data As Global.System.Nullable(Of Date),  _
                    ByVal ParA_Numero As Global.System.Nullable(Of Integer),  _
                    ByVal ParA_Riferimenti As String,  _
                    ByVal ParA_idCliente As Global.System.Nullable(Of Integer),  _
                    ByVal ParA_Ordine As String,  _
                    ByVal ParA_idFornitore As Global.System.Nullable(Of Integer),  _
                    ByVal ParA_PCQn As Global.System.Nullable(Of Integer),  _
                    ByVal ParA_Fase As String,  _
                    ByVal ParA_Prodotto As String,  _
                    ByVal ParA_DescrNC As String,  _
                    ByVal ParA_Imputazione As Global.System.Nullable(Of Boolean),  _
                    ByVal ParA_Causa As String,  _
                    ByVal ParA_CapCom_Prep As Global.System.Nullable(Of Integer),  _
                    ByVal ParA_id_CapoComm As Global.System.Nullable(Of Integer),  _
                    ByVal ParA_Id_Cat As Global.System.Nullable(Of Integer),  _
                    ByVal ParA_id_Prep As Global.System.Nullable(Of Integer),  _
                    ByVal ParB_Azioni As String,  _
                    ByVal ParB_Usare As Global.System.Nullable(Of Boolean),  _
                    ByVal ParB_Ripar As Global.System.Nullable(Of Boolean),  _
                    ByVal ParB_Rest As Global.System.Nullable(Of Boolean),  _
                    ByVal ParB_Scar As Global.System.Nullable(Of Boolean),  _
                    ByVal ParB_Data As Global.System.Nullable(Of Date),  _
                    ByVal ParB_DataAtt As Global.System.Nullable(Of Date),  _
                    ByVal PartC_Ent_Appr As Global.System.Nullable(Of Boolean),  _
                    ByVal PartC_Ent_Comm As Global.System.Nullable(Of Boolean),  _
                    ByVal PartC_Ent_Resp As Global.System.Nullable(Of Boolean),  _
                    ByVal PartC_Comm As String,  _
                    ByVal PartC_Data As Global.System.Nullable(Of Date),  _
                    ByVal PartC_Ent_Ente_Cli As Global.System.Nullable(Of Integer),  _
                    ByVal PartC_Ent_idCliente As Global.System.Nullable(Of Integer),  _
                    ByVal PartC_Ent_idEnte As Global.System.Nullable(Of Integer),  _
                    ByVal PartD_Verific As String,  _
                    ByVal PartD_Esit As Global.System.Nullable(Of Boolean),  _
                    ByVal PartD_Note As String,  _
                    ByVal PartD_Ore As Global.System.Nullable(Of Decimal),  _
                    ByVal PartD_EurOra As Global.System.Nullable(Of Decimal),  _
                    ByVal PartD_Mater As Global.System.Nullable(Of Decimal),  _
                    ByVal PartD_Costo As Global.System.Nullable(Of Decimal),  _
                    ByVal PartD_Chius As Global.System.Nullable(Of Date),  _
                    ByVal PartD_CapCom_Prep As Global.System.Nullable(Of Integer),  _
                    ByVal PartD_id_CapoComm As Global.System.Nullable(Of Integer),  _
                    ByVal PartD_id_Prep As Global.System.Nullable(Of Integer),  _
                    ByVal SistGest As Global.System.Nullable(Of Integer),  _
                    ByVal Tec As Global.System.Nullable(Of Boolean),  _
                    ByVal Elc As Global.System.Nullable(Of Boolean),  _
                    ByVal Elec As Global.System.Nullable(Of Boolean),  _
                    ByVal anno As Global.System.Nullable(Of Integer)) As Integer
            If (Tipo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Tipo")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Tipo,String)
            End If
            If (id_Comm.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(id_Comm.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (idSito.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(idSito.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (ParA_data.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(ParA_data.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (ParA_Numero.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(ParA_Numero.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (ParA_Riferimenti Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(ParA_Riferimenti,String)
            End If
            If (ParA_idCliente.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(ParA_idCliente.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (ParA_Ordine Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(ParA_Ordine,String)
            End If
            If (ParA_idFornitore.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(ParA_idFornitore.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (ParA_PCQn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(ParA_PCQn.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (ParA_Fase Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(ParA_Fase,String)
            End If
            If (ParA_Prodotto Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(ParA_Prodotto,String)
            End If
            If (ParA_DescrNC Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(ParA_DescrNC,String)
            End If
            If (ParA_Imputazione.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(ParA_Imputazione.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (ParA_Causa Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(ParA_Causa,String)
            End If
            If (ParA_CapCom_Prep.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(ParA_CapCom_Prep.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (ParA_id_CapoComm.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(ParA_id_CapoComm.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (ParA_Id_Cat.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(ParA_Id_Cat.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (ParA_id_Prep.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(ParA_id_Prep.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (ParB_Azioni Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(ParB_Azioni,String)
            End If
            If (ParB_Usare.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(ParB_Usare.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (ParB_Ripar.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(ParB_Ripar.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (ParB_Rest.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(ParB_Rest.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (ParB_Scar.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(ParB_Scar.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (ParB_Data.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(ParB_Data.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (ParB_DataAtt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(ParB_DataAtt.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (PartC_Ent_Appr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(PartC_Ent_Appr.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (PartC_Ent_Comm.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(PartC_Ent_Comm.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (PartC_Ent_Resp.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(PartC_Ent_Resp.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (PartC_Comm Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(PartC_Comm,String)
            End If
            If (PartC_Data.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(PartC_Data.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (PartC_Ent_Ente_Cli.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(PartC_Ent_Ente_Cli.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (PartC_Ent_idCliente.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(PartC_Ent_idCliente.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (PartC_Ent_idEnte.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(PartC_Ent_idEnte.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (PartD_Verific Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(PartD_Verific,String)
            End If
            If (PartD_Esit.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(PartD_Esit.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (PartD_Note Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(PartD_Note,String)
            End If
            If (PartD_Ore.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(PartD_Ore.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (PartD_EurOra.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(PartD_EurOra.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (PartD_Mater.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(PartD_Mater.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (PartD_Costo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(PartD_Costo.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (PartD_Chius.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(PartD_Chius.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (PartD_CapCom_Prep.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(PartD_CapCom_Prep.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (PartD_id_CapoComm.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(PartD_id_CapoComm.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (PartD_id_Prep.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(PartD_id_Prep.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (SistGest.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(SistGest.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (Tec.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(Tec.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (Elc.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(Elc.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (Elec.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(Elec.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (anno.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(anno.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal Tipo As String,  _
                    ByVal id_Comm As Global.System.Nullable(Of Integer),  _
                    ByVal idSito As Global.System.Nullable(Of Integer),  _
                    ByVal ParA_data As Global.System.Nullable(Of Date),  _
                    ByVal ParA_Numero As Global.System.Nullable(Of Integer),  _
                    ByVal ParA_Riferimenti As String,  _
                    ByVal ParA_idCliente As Global.System.Nullable(Of Integer),  _
                    ByVal ParA_Ordine As String,  _
                    ByVal ParA_idFornitore As Global.System.Nullable(Of Integer),  _
                    ByVal ParA_PCQn As Global.System.Nullable(Of Integer),  _
                    ByVal ParA_Fase As String,  _
                    ByVal ParA_Prodotto As String,  _
                    ByVal ParA_DescrNC As String,  _
                    ByVal ParA_Imputazione As Global.System.Nullable(Of Boolean),  _
                    ByVal ParA_Causa As String,  _
                    ByVal ParA_CapCom_Prep As Global.System.Nullable(Of Integer),  _
                    ByVal ParA_id_CapoComm As Global.System.Nullable(Of Integer),  _
                    ByVal ParA_Id_Cat As Global.System.Nullable(Of Integer),  _
                    ByVal ParA_id_Prep As Global.System.Nullable(Of Integer),  _
                    ByVal ParB_Azioni As String,  _
                    ByVal ParB_Usare As Global.System.Nullable(Of Boolean),  _
                    ByVal ParB_Ripar As Global.System.Nullable(Of Boolean),  _
                    ByVal ParB_Rest As Global.System.Nullable(Of Boolean),  _
                    ByVal ParB_Scar As Global.System.Nullable(Of Boolean),  _
                    ByVal ParB_Data As Global.System.Nullable(Of Date),  _
                    ByVal ParB_DataAtt As Global.System.Nullable(Of Date),  _
                    ByVal PartC_Ent_Appr As Global.System.Nullable(Of Boolean),  _
                    ByVal PartC_Ent_Comm As Global.System.Nullable(Of Boolean),  _
                    ByVal PartC_Ent_Resp As Global.System.Nullable(Of Boolean),  _
                    ByVal PartC_Comm As String,  _
                    ByVal PartC_Data As Global.System.Nullable(Of Date),  _
                    ByVal PartC_Ent_Ente_Cli As Global.System.Nullable(Of Integer),  _
                    ByVal PartC_Ent_idCliente As Global.System.Nullable(Of Integer),  _
                    ByVal PartC_Ent_idEnte As Global.System.Nullable(Of Integer),  _
                    ByVal PartD_Verific As String,  _
                    ByVal PartD_Esit As Global.System.Nullable(Of Boolean),  _
                    ByVal PartD_Note As String,  _
                    ByVal PartD_Ore As Global.System.Nullable(Of Decimal),  _
                    ByVal PartD_EurOra As Global.System.Nullable(Of Decimal),  _
                    ByVal PartD_Mater As Global.System.Nullable(Of Decimal),  _
                    ByVal PartD_Costo As Global.System.Nullable(Of Decimal),  _
                    ByVal PartD_Chius As Global.System.Nullable(Of Date),  _
                    ByVal PartD_CapCom_Prep As Global.System.Nullable(Of Integer),  _
                    ByVal PartD_id_CapoComm As Global.System.Nullable(Of Integer),  _
                    ByVal PartD_id_Prep As Global.System.Nullable(Of Integer),  _
                    ByVal SistGest As Global.System.Nullable(Of Integer),  _
                    ByVal Tec As Global.System.Nullable(Of Boolean),  _
                    ByVal Elc As Global.System.Nullable(Of Boolean),  _
                    ByVal Elec As Global.System.Nullable(Of Boolean),  _
                    ByVal anno As Global.System.Nullable(Of Integer),  _
                    ByVal Original_id_NC As Integer,  _
                    ByVal Original_Tipo As String,  _
                    ByVal Original_id_Comm As Global.System.Nullable(Of Integer),  _
                    ByVal Original_idSito As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ParA_data As Global.System.Nullable(Of Date),  _
                    ByVal Original_ParA_Numero As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ParA_Riferimenti As String,  _
                    ByVal Original_ParA_idCliente As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ParA_Ordine As String,  _
                    ByVal Original_ParA_idFornitore As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ParA_PCQn As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ParA_Fase As String,  _
                    ByVal Original_ParA_Prodotto As String,  _
                    ByVal Original_ParA_Imputazione As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_ParA_CapCom_Prep As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ParA_id_CapoComm As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ParA_Id_Cat As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ParA_id_Prep As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ParB_Usare As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_ParB_Ripar As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_ParB_Rest As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_ParB_Scar As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_ParB_Data As Global.System.Nullable(Of Date),  _
                    ByVal Original_ParB_DataAtt As Global.System.Nullable(Of Date),  _
                    ByVal Original_PartC_Ent_Appr As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_PartC_Ent_Comm As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_PartC_Ent_Resp As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_PartC_Data As Global.System.Nullable(Of Date),  _
                    ByVal Original_PartC_Ent_Ente_Cli As Global.System.Nullable(Of Integer),  _
                    ByVal Original_PartC_Ent_idCliente As Global.System.Nullable(Of Integer),  _
                    ByVal Original_PartC_Ent_idEnte As Global.System.Nullable(Of Integer),  _
                    ByVal Original_PartD_Esit As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_PartD_Note As String,  _
                    ByVal Original_PartD_Ore As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_PartD_EurOra As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_PartD_Mater As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_PartD_Costo As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_PartD_Chius As Global.System.Nullable(Of Date),  _
                    ByVal Original_PartD_CapCom_Prep As Global.System.Nullable(Of Integer),  _
                    ByVal Original_PartD_id_CapoComm As Global.System.Nullable(Of Integer),  _
                    ByVal Original_PartD_id_Prep As Global.System.Nullable(Of Integer),  _
                    ByVal Original_SistGest As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Tec As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_Elc As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_Elec As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_anno As Global.System.Nullable(Of Integer),  _
                    ByVal id_NC As Integer) As Integer
            If (Tipo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Tipo")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Tipo,String)
            End If
            If (id_Comm.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(id_Comm.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (idSito.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(idSito.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (ParA_data.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(ParA_data.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (ParA_Numero.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(ParA_Numero.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (ParA_Riferimenti Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(ParA_Riferimenti,String)
            End If
            If (ParA_idCliente.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(ParA_idCliente.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (ParA_Ordine Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(ParA_Ordine,String)
            End If
            If (ParA_idFornitore.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(ParA_idFornitore.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (ParA_PCQn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(ParA_PCQn.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (ParA_Fase Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(ParA_Fase,String)
            End If
            If (ParA_Prodotto Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(ParA_Prodotto,String)
            End If
            If (ParA_DescrNC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(ParA_DescrNC,String)
            End If
            If (ParA_Imputazione.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(ParA_Imputazione.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (ParA_Causa Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(ParA_Causa,String)
            End If
            If (ParA_CapCom_Prep.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(ParA_CapCom_Prep.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (ParA_id_CapoComm.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(ParA_id_CapoComm.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (ParA_Id_Cat.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(ParA_Id_Cat.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (ParA_id_Prep.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(ParA_id_Prep.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (ParB_Azioni Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(ParB_Azioni,String)
            End If
            If (ParB_Usare.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(ParB_Usare.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (ParB_Ripar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(ParB_Ripar.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (ParB_Rest.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(ParB_Rest.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (ParB_Scar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(ParB_Scar.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (ParB_Data.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(ParB_Data.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (ParB_DataAtt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(ParB_DataAtt.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (PartC_Ent_Appr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(PartC_Ent_Appr.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (PartC_Ent_Comm.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(PartC_Ent_Comm.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (PartC_Ent_Resp.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(PartC_Ent_Resp.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (PartC_Comm Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(PartC_Comm,String)
            End If
            If (PartC_Data.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(PartC_Data.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (PartC_Ent_Ente_Cli.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(PartC_Ent_Ente_Cli.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (PartC_Ent_idCliente.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(PartC_Ent_idCliente.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (PartC_Ent_idEnte.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(PartC_Ent_idEnte.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (PartD_Verific Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(PartD_Verific,String)
            End If
            If (PartD_Esit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(PartD_Esit.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (PartD_Note Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(PartD_Note,String)
            End If
            If (PartD_Ore.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(PartD_Ore.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (PartD_EurOra.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(PartD_EurOra.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (PartD_Mater.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(PartD_Mater.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (PartD_Costo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(PartD_Costo.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (PartD_Chius.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(PartD_Chius.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (PartD_CapCom_Prep.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(PartD_CapCom_Prep.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (PartD_id_CapoComm.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(PartD_id_CapoComm.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (PartD_id_Prep.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(PartD_id_Prep.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (SistGest.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(SistGest.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (Tec.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Tec.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (Elc.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Elc.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (Elec.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Elec.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (anno.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(anno.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_id_NC,Integer)
            If (Original_Tipo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Tipo")
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_Tipo,String)
            End If
            If (Original_id_Comm.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_id_Comm.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (Original_idSito.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Original_idSito.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (Original_ParA_data.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Original_ParA_data.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (Original_ParA_Numero.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_ParA_Numero.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (Original_ParA_Riferimenti Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_ParA_Riferimenti,String)
            End If
            If (Original_ParA_idCliente.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Original_ParA_idCliente.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (Original_ParA_Ordine Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_ParA_Ordine,String)
            End If
            If (Original_ParA_idFornitore.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Original_ParA_idFornitore.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (Original_ParA_PCQn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_ParA_PCQn.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (Original_ParA_Fase Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Original_ParA_Fase,String)
            End If
            If (Original_ParA_Prodotto Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Original_ParA_Prodotto,String)
            End If
            If (Original_ParA_Imputazione.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Original_ParA_Imputazione.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (Original_ParA_CapCom_Prep.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Original_ParA_CapCom_Prep.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (Original_ParA_id_CapoComm.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Original_ParA_id_CapoComm.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (Original_ParA_Id_Cat.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_ParA_Id_Cat.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (Original_ParA_id_Prep.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_ParA_id_Prep.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (Original_ParB_Usare.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_ParB_Usare.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (Original_ParB_Ripar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_ParB_Ripar.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (Original_ParB_Rest.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_ParB_Rest.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (Original_ParB_Scar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_ParB_Scar.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (Original_ParB_Data.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_ParB_Data.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (Original_ParB_DataAtt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_ParB_DataAtt.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (Original_PartC_Ent_Appr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_PartC_Ent_Appr.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            End If
            If (Original_PartC_Ent_Comm.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_PartC_Ent_Comm.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            End If
            If (Original_PartC_Ent_Resp.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_PartC_Ent_Resp.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            End If
            If (Original_PartC_Data.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_PartC_Data.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            If (Original_PartC_Ent_Ente_Cli.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_PartC_Ent_Ente_Cli.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            End If
            If (Original_PartC_Ent_idCliente.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_PartC_Ent_idCliente.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            End If
            If (Original_PartC_Ent_idEnte.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Original_PartC_Ent_idEnte.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            End If
            If (Original_PartD_Esit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Original_PartD_Esit.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            If (Original_PartD_Note Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Original_PartD_Note,String)
            End If
            If (Original_PartD_Ore.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Original_PartD_Ore.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
            End If
            If (Original_PartD_EurOra.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Original_PartD_EurOra.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
            End If
            If (Original_PartD_Mater.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Original_PartD_Mater.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
            End If
            If (Original_PartD_Costo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Original_PartD_Costo.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
            End If
            If (Original_PartD_Chius.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Original_PartD_Chius.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = Global.System.DBNull.Value
            End If
            If (Original_PartD_CapCom_Prep.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Original_PartD_CapCom_Prep.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = Global.System.DBNull.Value
            End If
            If (Original_PartD_id_CapoComm.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Original_PartD_id_CapoComm.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = Global.System.DBNull.Value
            End If
            If (Original_PartD_id_Prep.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Original_PartD_id_Prep.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = Global.System.DBNull.Value
            End If
            If (Original_SistGest.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Original_SistGest.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = Global.System.DBNull.Value
            End If
            If (Original_Tec.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Original_Tec.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = Global.System.DBNull.Value
            End If
            If (Original_Elc.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Original_Elc.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = Global.System.DBNull.Value
            End If
            If (Original_Elec.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(Original_Elec.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = Global.System.DBNull.Value
            End If
            If (Original_anno.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(Original_anno.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(140).Value = CType(id_NC,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
