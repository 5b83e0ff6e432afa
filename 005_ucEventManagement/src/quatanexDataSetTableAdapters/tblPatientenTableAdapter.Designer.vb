Namespace quatanexDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigne"& _ 
        "r, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class tblPatientenTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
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
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tblPatienten"
            tableMapping.ColumnMappings.Add("patid", "patid")
            tableMapping.ColumnMappings.Add("patNummer", "patNummer")
            tableMapping.ColumnMappings.Add("pat_perid", "pat_perid")
            tableMapping.ColumnMappings.Add("pat_gkvid", "pat_gkvid")
            tableMapping.ColumnMappings.Add("pat_kstid", "pat_kstid")
            tableMapping.ColumnMappings.Add("patIstWeiblich", "patIstWeiblich")
            tableMapping.ColumnMappings.Add("patGeburtstag", "patGeburtstag")
            tableMapping.ColumnMappings.Add("patErstkontakt", "patErstkontakt")
            tableMapping.ColumnMappings.Add("patInsertUser", "patInsertUser")
            tableMapping.ColumnMappings.Add("patInsertDate", "patInsertDate")
            tableMapping.ColumnMappings.Add("patKommentar", "patKommentar")
            tableMapping.ColumnMappings.Add("patAbgerechnet", "patAbgerechnet")
            tableMapping.ColumnMappings.Add("pat_mitid", "pat_mitid")
            tableMapping.ColumnMappings.Add("patErstKontaktKH", "patErstKontaktKH")
            tableMapping.ColumnMappings.Add("pataktiv", "pataktiv")
            tableMapping.ColumnMappings.Add("patVersichertennummer", "patVersichertennummer")
            tableMapping.ColumnMappings.Add("patSterbedatum", "patSterbedatum")
            tableMapping.ColumnMappings.Add("pat_peridMomentan", "pat_peridMomentan")
            tableMapping.ColumnMappings.Add("patSterbeKommentar", "patSterbeKommentar")
            tableMapping.ColumnMappings.Add("pat_stoid", "pat_stoid")
            tableMapping.ColumnMappings.Add("pat_vmaidVV", "pat_vmaidVV")
            tableMapping.ColumnMappings.Add("pat_vmaidPV", "pat_vmaidPV")
            tableMapping.ColumnMappings.Add("patMigrationshintergrund", "patMigrationshintergrund")
            tableMapping.ColumnMappings.Add("patBemDeckblatt", "patBemDeckblatt")
            tableMapping.ColumnMappings.Add("patSterbeangaben", "patSterbeangaben")
            tableMapping.ColumnMappings.Add("patSterbeOrtNachWunsch", "patSterbeOrtNachWunsch")
            tableMapping.ColumnMappings.Add("pat_gleid", "pat_gleid")
            tableMapping.ColumnMappings.Add("patZuzahlungsBefreit", "patZuzahlungsBefreit")
            tableMapping.ColumnMappings.Add("pat_vinid", "pat_vinid")
            tableMapping.ColumnMappings.Add("patEinnahmeZeiten", "patEinnahmeZeiten")
            tableMapping.ColumnMappings.Add("patAllergien", "patAllergien")
            tableMapping.ColumnMappings.Add("patAbgerechnetAm", "patAbgerechnetAm")
            tableMapping.ColumnMappings.Add("patZuListen", "patZuListen")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[tblPatienten] WHERE (([patid] = @Original_patid) AND ([patNumm"& _ 
                "er] = @Original_patNummer) AND ([pat_perid] = @Original_pat_perid) AND ([pat_gkvi"& _ 
                "d] = @Original_pat_gkvid) AND ([pat_kstid] = @Original_pat_kstid) AND ([patIstWei"& _ 
                "blich] = @Original_patIstWeiblich) AND ([patGeburtstag] = @Original_patGeburtstag"& _ 
                ") AND ((@IsNull_patErstkontakt = 1 AND [patErstkontakt] IS NULL) OR ([patErstkont"& _ 
                "akt] = @Original_patErstkontakt)) AND ([patInsertUser] = @Original_patInsertUser)"& _ 
                " AND ((@IsNull_patInsertDate = 1 AND [patInsertDate] IS NULL) OR ([patInsertDate]"& _ 
                " = @Original_patInsertDate)) AND ((@IsNull_patKommentar = 1 AND [patKommentar] IS"& _ 
                " NULL) OR ([patKommentar] = @Original_patKommentar)) AND ((@IsNull_patAbgerechnet"& _ 
                " = 1 AND [patAbgerechnet] IS NULL) OR ([patAbgerechnet] = @Original_patAbgerechne"& _ 
                "t)) AND ((@IsNull_pat_mitid = 1 AND [pat_mitid] IS NULL) OR ([pat_mitid] = @Origi"& _ 
                "nal_pat_mitid)) AND ((@IsNull_patErstKontaktKH = 1 AND [patErstKontaktKH] IS NULL"& _ 
                ") OR ([patErstKontaktKH] = @Original_patErstKontaktKH)) AND ((@IsNull_pataktiv = "& _ 
                "1 AND [pataktiv] IS NULL) OR ([pataktiv] = @Original_pataktiv)) AND ((@IsNull_pat"& _ 
                "Versichertennummer = 1 AND [patVersichertennummer] IS NULL) OR ([patVersichertenn"& _ 
                "ummer] = @Original_patVersichertennummer)) AND ((@IsNull_patSterbedatum = 1 AND ["& _ 
                "patSterbedatum] IS NULL) OR ([patSterbedatum] = @Original_patSterbedatum)) AND (("& _ 
                "@IsNull_pat_peridMomentan = 1 AND [pat_peridMomentan] IS NULL) OR ([pat_peridMome"& _ 
                "ntan] = @Original_pat_peridMomentan)) AND ((@IsNull_patSterbeKommentar = 1 AND [p"& _ 
                "atSterbeKommentar] IS NULL) OR ([patSterbeKommentar] = @Original_patSterbeKommenta"& _ 
                "r)) AND ((@IsNull_pat_stoid = 1 AND [pat_stoid] IS NULL) OR ([pat_stoid] = @Origi"& _ 
                "nal_pat_stoid)) AND ([pat_vmaidVV] = @Original_pat_vmaidVV) AND ([pat_vmaidPV] = "& _ 
                "@Original_pat_vmaidPV) AND ((@IsNull_patMigrationshintergrund = 1 AND [patMigrati"& _ 
                "onshintergrund] IS NULL) OR ([patMigrationshintergrund] = @Original_patMigrations"& _ 
                "hintergrund)) AND ((@IsNull_patBemDeckblatt = 1 AND [patBemDeckblatt] IS NULL) OR"& _ 
                " ([patBemDeckblatt] = @Original_patBemDeckblatt)) AND ((@IsNull_patSterbeangaben "& _ 
                "= 1 AND [patSterbeangaben] IS NULL) OR ([patSterbeangaben] = @Original_patSterbea"& _ 
                "ngaben)) AND ((@IsNull_patSterbeOrtNachWunsch = 1 AND [patSterbeOrtNachWunsch] IS"& _ 
                " NULL) OR ([patSterbeOrtNachWunsch] = @Original_patSterbeOrtNachWunsch)) AND ((@I"& _ 
                "sNull_pat_gleid = 1 AND [pat_gleid] IS NULL) OR ([pat_gleid] = @Original_pat_glei"& _ 
                "d)) AND ((@IsNull_patZuzahlungsBefreit = 1 AND [patZuzahlungsBefreit] IS NULL) OR"& _ 
                " ([patZuzahlungsBefreit] = @Original_patZuzahlungsBefreit)) AND ((@IsNull_pat_vin"& _ 
                "id = 1 AND [pat_vinid] IS NULL) OR ([pat_vinid] = @Original_pat_vinid)) AND ((@Is"& _ 
                "Null_patEinnahmeZeiten = 1 AND [patEinnahmeZeiten] IS NULL) OR ([patEinnahmeZeite"& _ 
                "n] = @Original_patEinnahmeZeiten)) AND ((@IsNull_patAllergien = 1 AND [patAllergi"& _ 
                "en] IS NULL) OR ([patAllergien] = @Original_patAllergien)) AND ((@IsNull_patAbger"& _ 
                "echnetAm = 1 AND [patAbgerechnetAm] IS NULL) OR ([patAbgerechnetAm] = @Original_p"& _ 
                "atAbgerechnetAm)) AND ((@IsNull_patZuListen = 1 AND [patZuListen] IS NULL) OR ([p"& _ 
                "atZuListen] = @Original_patZuListen)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_patid", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patid", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_patNummer", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patNummer", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_pat_perid", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pat_perid", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_pat_gkvid", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pat_gkvid", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_pat_kstid", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pat_kstid", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_patIstWeiblich", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patIstWeiblich", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_patGeburtstag", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patGeburtstag", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_patErstkontakt", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patErstkontakt", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_patErstkontakt", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patErstkontakt", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_patInsertUser", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patInsertUser", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_patInsertDate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patInsertDate", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_patInsertDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patInsertDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_patKommentar", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patKommentar", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_patKommentar", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patKommentar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_patAbgerechnet", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patAbgerechnet", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_patAbgerechnet", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patAbgerechnet", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_pat_mitid", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pat_mitid", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_pat_mitid", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pat_mitid", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_patErstKontaktKH", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patErstKontaktKH", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_patErstKontaktKH", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patErstKontaktKH", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_pataktiv", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pataktiv", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_pataktiv", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pataktiv", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_patVersichertennummer", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patVersichertennummer", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_patVersichertennummer", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patVersichertennummer", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_patSterbedatum", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patSterbedatum", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_patSterbedatum", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patSterbedatum", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_pat_peridMomentan", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pat_peridMomentan", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_pat_peridMomentan", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pat_peridMomentan", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_patSterbeKommentar", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patSterbeKommentar", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_patSterbeKommentar", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patSterbeKommentar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_pat_stoid", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pat_stoid", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_pat_stoid", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pat_stoid", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_pat_vmaidVV", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pat_vmaidVV", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_pat_vmaidPV", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pat_vmaidPV", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_patMigrationshintergrund", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patMigrationshintergrund", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_patMigrationshintergrund", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patMigrationshintergrund", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_patBemDeckblatt", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patBemDeckblatt", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_patBemDeckblatt", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patBemDeckblatt", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_patSterbeangaben", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patSterbeangaben", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_patSterbeangaben", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patSterbeangaben", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_patSterbeOrtNachWunsch", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patSterbeOrtNachWunsch", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_patSterbeOrtNachWunsch", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patSterbeOrtNachWunsch", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_pat_gleid", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pat_gleid", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_pat_gleid", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pat_gleid", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_patZuzahlungsBefreit", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patZuzahlungsBefreit", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_patZuzahlungsBefreit", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patZuzahlungsBefreit", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_pat_vinid", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pat_vinid", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_pat_vinid", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pat_vinid", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_patEinnahmeZeiten", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patEinnahmeZeiten", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_patEinnahmeZeiten", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patEinnahmeZeiten", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_patAllergien", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patAllergien", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_patAllergien", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patAllergien", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_patAbgerechnetAm", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patAbgerechnetAm", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_patAbgerechnetAm", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patAbgerechnetAm", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_patZuListen", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patZuListen", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_patZuListen", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patZuListen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[tblPatienten] ([patNummer], [pat_perid], [pat_gkvid], [pat_kst"& _ 
                "id], [patIstWeiblich], [patGeburtstag], [patErstkontakt], [patInsertUser], [patIn"& _ 
                "sertDate], [patKommentar], [patAbgerechnet], [pat_mitid], [patErstKontaktKH], [pa"& _ 
                "taktiv], [patVersichertennummer], [patSterbedatum], [pat_peridMomentan], [patSter"& _ 
                "beKommentar], [pat_stoid], [pat_vmaidVV], [pat_vmaidPV], [patMigrationshintergrun"& _ 
                "d], [patBemDeckblatt], [patSterbeangaben], [patSterbeOrtNachWunsch], [pat_gleid],"& _ 
                " [patZuzahlungsBefreit], [pat_vinid], [patEinnahmeZeiten], [patAllergien], [patAb"& _ 
                "gerechnetAm], [patZuListen]) VALUES (@patNummer, @pat_perid, @pat_gkvid, @pat_kst"& _ 
                "id, @patIstWeiblich, @patGeburtstag, @patErstkontakt, @patInsertUser, @patInsertD"& _ 
                "ate, @patKommentar, @patAbgerechnet, @pat_mitid, @patErstKontaktKH, @pataktiv, @p"& _ 
                "atVersichertennummer, @patSterbedatum, @pat_peridMomentan, @patSterbeKommentar, @"& _ 
                "pat_stoid, @pat_vmaidVV, @pat_vmaidPV, @patMigrationshintergrund, @patBemDeckblat"& _ 
                "t, @patSterbeangaben, @patSterbeOrtNachWunsch, @pat_gleid, @patZuzahlungsBefreit,"& _ 
                " @pat_vinid, @patEinnahmeZeiten, @patAllergien, @patAbgerechnetAm, @patZuListen);"& _ 
                vbCrLf & "SELECT patid, patNummer, pat_perid, pat_gkvid, pat_kstid, patIstWeiblich, "& _ 
                "patGeburtstag, patErstkontakt, patInsertUser, patInsertDate, patKommentar, patAbg"& _ 
                "erechnet, pat_mitid, patErstKontaktKH, pataktiv, patVersichertennummer, patSterbe"& _ 
                "datum, pat_peridMomentan, patSterbeKommentar, pat_stoid, pat_vmaidVV, pat_vmaidPV"& _ 
                ", patMigrationshintergrund, patBemDeckblatt, patSterbeangaben, patSterbeOrtNachWu"& _ 
                "nsch, pat_gleid, patZuzahlungsBefreit, pat_vinid, patEinnahmeZeiten, patAllergien"& _ 
                ", patAbgerechnetAm, patZuListen FROM tblPatienten WHERE (patid = SCOPE_IDENTITY("& _ 
                "))"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@patNummer", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patNummer", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pat_perid", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pat_perid", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pat_gkvid", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pat_gkvid", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pat_kstid", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pat_kstid", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@patIstWeiblich", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patIstWeiblich", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@patGeburtstag", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patGeburtstag", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@patErstkontakt", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patErstkontakt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@patInsertUser", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patInsertUser", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@patInsertDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patInsertDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@patKommentar", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patKommentar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@patAbgerechnet", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patAbgerechnet", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pat_mitid", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pat_mitid", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@patErstKontaktKH", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patErstKontaktKH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pataktiv", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pataktiv", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@patVersichertennummer", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patVersichertennummer", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@patSterbedatum", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patSterbedatum", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pat_peridMomentan", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pat_peridMomentan", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@patSterbeKommentar", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patSterbeKommentar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pat_stoid", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pat_stoid", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pat_vmaidVV", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pat_vmaidVV", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pat_vmaidPV", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pat_vmaidPV", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@patMigrationshintergrund", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patMigrationshintergrund", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@patBemDeckblatt", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patBemDeckblatt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@patSterbeangaben", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patSterbeangaben", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@patSterbeOrtNachWunsch", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patSterbeOrtNachWunsch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pat_gleid", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pat_gleid", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@patZuzahlungsBefreit", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patZuzahlungsBefreit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pat_vinid", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pat_vinid", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@patEinnahmeZeiten", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patEinnahmeZeiten", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@patAllergien", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patAllergien", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@patAbgerechnetAm", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patAbgerechnetAm", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@patZuListen", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patZuListen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[tblPatienten] SET [patNummer] = @patNummer, [pat_perid] = @pat_peri"& _ 
                "d, [pat_gkvid] = @pat_gkvid, [pat_kstid] = @pat_kstid, [patIstWeiblich] = @patIst"& _ 
                "Weiblich, [patGeburtstag] = @patGeburtstag, [patErstkontakt] = @patErstkontakt, ["& _ 
                "patInsertUser] = @patInsertUser, [patInsertDate] = @patInsertDate, [patKommentar]"& _ 
                " = @patKommentar, [patAbgerechnet] = @patAbgerechnet, [pat_mitid] = @pat_mitid, ["& _ 
                "patErstKontaktKH] = @patErstKontaktKH, [pataktiv] = @pataktiv, [patVersichertennu"& _ 
                "mmer] = @patVersichertennummer, [patSterbedatum] = @patSterbedatum, [pat_peridMom"& _ 
                "entan] = @pat_peridMomentan, [patSterbeKommentar] = @patSterbeKommentar, [pat_sto"& _ 
                "id] = @pat_stoid, [pat_vmaidVV] = @pat_vmaidVV, [pat_vmaidPV] = @pat_vmaidPV, [pa"& _ 
                "tMigrationshintergrund] = @patMigrationshintergrund, [patBemDeckblatt] = @patBemDe"& _ 
                "ckblatt, [patSterbeangaben] = @patSterbeangaben, [patSterbeOrtNachWunsch] = @patS"& _ 
                "terbeOrtNachWunsch, [pat_gleid] = @pat_gleid, [patZuzahlungsBefreit] = @patZuzahl"& _ 
                "ungsBefreit, [pat_vinid] = @pat_vinid, [patEinnahmeZeiten] = @patEinnahmeZeiten, "& _ 
                "[patAllergien] = @patAllergien, [patAbgerechnetAm] = @patAbgerechnetAm, [patZuLis"& _ 
                "ten] = @patZuListen WHERE (([patid] = @Original_patid) AND ([patNummer] = @Origin"& _ 
                "al_patNummer) AND ([pat_perid] = @Original_pat_perid) AND ([pat_gkvid] = @Origina"& _ 
                "l_pat_gkvid) AND ([pat_kstid] = @Original_pat_kstid) AND ([patIstWeiblich] = @Ori"& _ 
                "ginal_patIstWeiblich) AND ([patGeburtstag] = @Original_patGeburtstag) AND ((@IsNu"& _ 
                "ll_patErstkontakt = 1 AND [patErstkontakt] IS NULL) OR ([patErstkontakt] = @Origi"& _ 
                "nal_patErstkontakt)) AND ([patInsertUser] = @Original_patInsertUser) AND ((@IsNul"& _ 
                "l_patInsertDate = 1 AND [patInsertDate] IS NULL) OR ([patInsertDate] = @Original_"& _ 
                "patInsertDate)) AND ((@IsNull_patKommentar = 1 AND [patKommentar] IS NULL) OR ([p"& _ 
                "atKommentar] = @Original_patKommentar)) AND ((@IsNull_patAbgerechnet = 1 AND [pat"& _ 
                "Abgerechnet] IS NULL) OR ([patAbgerechnet] = @Original_patAbgerechnet)) AND ((@Is"& _ 
                "Null_pat_mitid = 1 AND [pat_mitid] IS NULL) OR ([pat_mitid] = @Original_pat_mitid"& _ 
                ")) AND ((@IsNull_patErstKontaktKH = 1 AND [patErstKontaktKH] IS NULL) OR ([patErs"& _ 
                "tKontaktKH] = @Original_patErstKontaktKH)) AND ((@IsNull_pataktiv = 1 AND [patakt"& _ 
                "iv] IS NULL) OR ([pataktiv] = @Original_pataktiv)) AND ((@IsNull_patVersichertenn"& _ 
                "ummer = 1 AND [patVersichertennummer] IS NULL) OR ([patVersichertennummer] = @Ori"& _ 
                "ginal_patVersichertennummer)) AND ((@IsNull_patSterbedatum = 1 AND [patSterbedatu"& _ 
                "m] IS NULL) OR ([patSterbedatum] = @Original_patSterbedatum)) AND ((@IsNull_pat_p"& _ 
                "eridMomentan = 1 AND [pat_peridMomentan] IS NULL) OR ([pat_peridMomentan] = @Orig"& _ 
                "inal_pat_peridMomentan)) AND ((@IsNull_patSterbeKommentar = 1 AND [patSterbeKomme"& _ 
                "ntar] IS NULL) OR ([patSterbeKommentar] = @Original_patSterbeKommentar)) AND ((@I"& _ 
                "sNull_pat_stoid = 1 AND [pat_stoid] IS NULL) OR ([pat_stoid] = @Original_pat_stoi"& _ 
                "d)) AND ([pat_vmaidVV] = @Original_pat_vmaidVV) AND ([pat_vmaidPV] = @Original_pa"& _ 
                "t_vmaidPV) AND ((@IsNull_patMigrationshintergrund = 1 AND [patMigrationshintergru"& _ 
                "nd] IS NULL) OR ([patMigrationshintergrund] = @Original_patMigrationshintergrund)"& _ 
                ") AND ((@IsNull_patBemDeckblatt = 1 AND [patBemDeckblatt] IS NULL) OR ([patBemDec"& _ 
                "kblatt] = @Original_patBemDeckblatt)) AND ((@IsNull_patSterbeangaben = 1 AND [pat"& _ 
                "Sterbeangaben] IS NULL) OR ([patSterbeangaben] = @Original_patSterbeangaben)) AND"& _ 
                " ((@IsNull_patSterbeOrtNachWunsch = 1 AND [patSterbeOrtNachWunsch] IS NULL) OR (["& _ 
                "patSterbeOrtNachWunsch] = @Original_patSterbeOrtNachWunsch)) AND ((@IsNull_pat_gl"& _ 
                "eid = 1 AND [pat_gleid] IS NULL) OR ([pat_gleid] = @Original_pat_gleid)) AND ((@Is"& _ 
                "Null_patZuzahlungsBefreit = 1 AND [patZuzahlungsBefreit] IS NULL) OR ([patZuzahlu"& _ 
                "ngsBefreit] = @Original_patZuzahlungsBefreit)) AND ((@IsNull_pat_vinid = 1 AND [p"& _ 
                "at_vinid] IS NULL) OR ([pat_vinid] = @Original_pat_vinid)) AND ((@IsNull_patEinnah"& _ 
                "meZeiten = 1 AND [patEinnahmeZeiten] IS NULL) OR ([patEinnahmeZeiten] = @Original"& _ 
                "_patEinnahmeZeiten)) AND ((@IsNull_patAllergien = 1 AND [patAllergien] IS NULL) O"& _ 
                "R ([patAllergien] = @Original_patAllergien)) AND ((@IsNull_patAbgerechnetAm = 1 A"& _ 
                "ND [patAbgerechnetAm] IS NULL) OR ([patAbgerechnetAm] = @Original_patAbgerechnetA"& _ 
                "m)) AND ((@IsNull_patZuListen = 1 AND [patZuListen] IS NULL) OR ([patZuListen] = "& _ 
                "@Original_patZuListen)));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT patid, patNummer, pat_perid, pat_"& _ 
                "gkvid, pat_kstid, patIstWeiblich, patGeburtstag, patErstkontakt, patInsertUser, p"& _ 
                "atInsertDate, patKommentar, patAbgerechnet, pat_mitid, patErstKontaktKH, pataktiv"& _ 
                ", patVersichertennummer, patSterbedatum, pat_peridMomentan, patSterbeKommentar, p"& _ 
                "at_stoid, pat_vmaidVV, pat_vmaidPV, patMigrationshintergrund, patBemDeckblatt, pa"& _ 
                "tSterbeangaben, patSterbeOrtNachWunsch, pat_gleid, patZuzahlungsBefreit, pat_vini"& _ 
                "d, patEinnahmeZeiten, patAllergien, patAbgerechnetAm, patZuListen FROM tblPatient"& _ 
                "en WHERE (patid = @patid)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@patNummer", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patNummer", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pat_perid", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pat_perid", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pat_gkvid", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pat_gkvid", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pat_kstid", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pat_kstid", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@patIstWeiblich", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patIstWeiblich", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@patGeburtstag", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patGeburtstag", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@patErstkontakt", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patErstkontakt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@patInsertUser", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patInsertUser", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@patInsertDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patInsertDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@patKommentar", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patKommentar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@patAbgerechnet", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patAbgerechnet", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pat_mitid", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pat_mitid", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@patErstKontaktKH", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patErstKontaktKH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pataktiv", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pataktiv", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@patVersichertennummer", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patVersichertennummer", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@patSterbedatum", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patSterbedatum", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pat_peridMomentan", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pat_peridMomentan", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@patSterbeKommentar", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patSterbeKommentar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pat_stoid", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pat_stoid", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pat_vmaidVV", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pat_vmaidVV", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pat_vmaidPV", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pat_vmaidPV", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@patMigrationshintergrund", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patMigrationshintergrund", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@patBemDeckblatt", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patBemDeckblatt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@patSterbeangaben", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patSterbeangaben", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@patSterbeOrtNachWunsch", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patSterbeOrtNachWunsch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pat_gleid", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pat_gleid", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@patZuzahlungsBefreit", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patZuzahlungsBefreit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@pat_vinid", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pat_vinid", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@patEinnahmeZeiten", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patEinnahmeZeiten", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@patAllergien", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patAllergien", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@patAbgerechnetAm", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patAbgerechnetAm", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@patZuListen", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patZuListen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_patid", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patid", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_patNummer", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patNummer", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_pat_perid", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pat_perid", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_pat_gkvid", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pat_gkvid", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_pat_kstid", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pat_kstid", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_patIstWeiblich", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patIstWeiblich", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_patGeburtstag", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patGeburtstag", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_patErstkontakt", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patErstkontakt", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_patErstkontakt", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patErstkontakt", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_patInsertUser", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patInsertUser", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_patInsertDate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patInsertDate", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_patInsertDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patInsertDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_patKommentar", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patKommentar", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_patKommentar", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patKommentar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_patAbgerechnet", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patAbgerechnet", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_patAbgerechnet", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patAbgerechnet", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_pat_mitid", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pat_mitid", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_pat_mitid", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pat_mitid", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_patErstKontaktKH", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patErstKontaktKH", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_patErstKontaktKH", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patErstKontaktKH", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_pataktiv", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pataktiv", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_pataktiv", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pataktiv", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_patVersichertennummer", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patVersichertennummer", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_patVersichertennummer", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patVersichertennummer", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_patSterbedatum", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patSterbedatum", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_patSterbedatum", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patSterbedatum", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_pat_peridMomentan", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pat_peridMomentan", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_pat_peridMomentan", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pat_peridMomentan", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_patSterbeKommentar", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patSterbeKommentar", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_patSterbeKommentar", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patSterbeKommentar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_pat_stoid", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pat_stoid", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_pat_stoid", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pat_stoid", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_pat_vmaidVV", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pat_vmaidVV", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_pat_vmaidPV", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pat_vmaidPV", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_patMigrationshintergrund", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patMigrationshintergrund", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_patMigrationshintergrund", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patMigrationshintergrund", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_patBemDeckblatt", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patBemDeckblatt", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_patBemDeckblatt", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patBemDeckblatt", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_patSterbeangaben", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patSterbeangaben", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_patSterbeangaben", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patSterbeangaben", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_patSterbeOrtNachWunsch", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patSterbeOrtNachWunsch", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_patSterbeOrtNachWunsch", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patSterbeOrtNachWunsch", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_pat_gleid", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pat_gleid", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_pat_gleid", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pat_gleid", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_patZuzahlungsBefreit", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patZuzahlungsBefreit", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_patZuzahlungsBefreit", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patZuzahlungsBefreit", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_pat_vinid", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pat_vinid", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_pat_vinid", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "pat_vinid", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_patEinnahmeZeiten", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patEinnahmeZeiten", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_patEinnahmeZeiten", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patEinnahmeZeiten", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_patAllergien", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patAllergien", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_patAllergien", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patAllergien", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_patAbgerechnetAm", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patAbgerechnetAm", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_patAbgerechnetAm", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patAbgerechnetAm", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_patZuListen", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patZuListen", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_patZuListen", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "patZuListen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@patid", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "patid", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.ucEventManagement.My.MySettings.Default.quatanexConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT patid, patNummer, pat_perid, pat_gkvid, pat_kstid, patIstWeiblich, patGebu"& _ 
                "rtstag, patErstkontakt, patInsertUser, patInsertDate, patKommentar, patAbgerechne"& _ 
                "t, pat_mitid, patErstKontaktKH, pataktiv, patVersichertennummer, patSterbedatum, "& _ 
                "pat_peridMomentan, patSterbeKommentar, pat_stoid, pat_vmaidVV, pat_vmaidPV, patMi"& _ 
                "grationshintergrund, patBemDeckblatt, patSterbeangaben, patSterbeOrtNachWunsch, p"& _ 
                "at_gleid, patZuzahlungsBefreit, pat_vinid, patEinnahmeZeiten, patAllergien, patAb"& _ 
                "gerechnetAm, patZuListen FROM dbo.tblPatienten"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As quatanexDataSet.tblPatientenDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As quatanexDataSet.tblPatientenDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As quatanexDataSet.tblPatientenDataTable = New quatanexDataSet.tblPatientenDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As quatanexDataSet.tblPatientenDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As quatanexDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "tblPatienten")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_patid As Integer, ByVal Original_patNummer As String, ByVal Original_pat_perid As Integer, ByVal Original_pat_gkvid As Integer, ByVal Original_pat_kstid As Integer, ByVal Original_patIstWeiblich As Boolean, ByVal Original_patGeburtstag As Date, ByVal Original_patErstkontakt As Global.System.Nullable(Of Date), ByVal Original_patInsertUser As String, ByVal Original_patInsertDate As Global.System.Nullable(Of Date), ByVal Original_patKommentar As String, ByVal Original_patAbgerechnet As Global.System.Nullable(Of Boolean), ByVal Original_pat_mitid As Global.System.Nullable(Of Integer), ByVal Original_patErstKontaktKH As Global.System.Nullable(Of Boolean), ByVal Original_pataktiv As Global.System.Nullable(Of Boolean), ByVal Original_patVersichertennummer As String, ByVal Original_patSterbedatum As Global.System.Nullable(Of Date), ByVal Original_pat_peridMomentan As Global.System.Nullable(Of Integer), ByVal Original_patSterbeKommentar As String, ByVal Original_pat_stoid As Global.System.Nullable(Of Integer), ByVal Original_pat_vmaidVV As Integer, ByVal Original_pat_vmaidPV As Integer, ByVal Original_patMigrationshintergrund As Global.System.Nullable(Of Boolean), ByVal Original_patBemDeckblatt As String, ByVal Original_patSterbeangaben As String, ByVal Original_patSterbeOrtNachWunsch As Global.System.Nullable(Of Boolean), ByVal Original_pat_gleid As Global.System.Nullable(Of Integer), ByVal Original_patZuzahlungsBefreit As Global.System.Nullable(Of Boolean), ByVal Original_pat_vinid As Global.System.Nullable(Of Integer), ByVal Original_patEinnahmeZeiten As String, ByVal Original_patAllergien As String, ByVal Original_patAbgerechnetAm As Global.System.Nullable(Of Date), ByVal Original_patZuListen As Global.System.Nullable(Of Boolean)) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_patid,Integer)
            If (Original_patNummer Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_patNummer")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_patNummer,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_pat_perid,Integer)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_pat_gkvid,Integer)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_pat_kstid,Integer)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_patIstWeiblich,Boolean)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_patGeburtstag,Date)
            If (Original_patErstkontakt.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_patErstkontakt.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Original_patInsertUser Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_patInsertUser")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_patInsertUser,String)
            End If
            If (Original_patInsertDate.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_patInsertDate.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Original_patKommentar Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_patKommentar,String)
            End If
            If (Original_patAbgerechnet.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_patAbgerechnet.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Original_pat_mitid.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_pat_mitid.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Original_patErstKontaktKH.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_patErstKontaktKH.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (Original_pataktiv.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_pataktiv.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (Original_patVersichertennummer Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_patVersichertennummer,String)
            End If
            If (Original_patSterbedatum.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_patSterbedatum.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (Original_pat_peridMomentan.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_pat_peridMomentan.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (Original_patSterbeKommentar Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_patSterbeKommentar,String)
            End If
            If (Original_pat_stoid.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_pat_stoid.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_pat_vmaidVV,Integer)
            Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_pat_vmaidPV,Integer)
            If (Original_patMigrationshintergrund.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_patMigrationshintergrund.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (Original_patBemDeckblatt Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_patBemDeckblatt,String)
            End If
            If (Original_patSterbeangaben Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(38).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(38).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(Original_patSterbeangaben,String)
            End If
            If (Original_patSterbeOrtNachWunsch.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(40).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(Original_patSterbeOrtNachWunsch.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(40).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (Original_pat_gleid.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(Original_pat_gleid.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (Original_patZuzahlungsBefreit.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(Original_patZuzahlungsBefreit.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (Original_pat_vinid.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(46).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(Original_pat_vinid.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(46).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (Original_patEinnahmeZeiten Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(48).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(48).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(Original_patEinnahmeZeiten,String)
            End If
            If (Original_patAllergien Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(50).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(50).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(51).Value = CType(Original_patAllergien,String)
            End If
            If (Original_patAbgerechnetAm.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(52).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(53).Value = CType(Original_patAbgerechnetAm.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(52).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (Original_patZuListen.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(54).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(55).Value = CType(Original_patZuListen.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(54).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal patNummer As String, ByVal pat_perid As Integer, ByVal pat_gkvid As Integer, ByVal pat_kstid As Integer, ByVal patIstWeiblich As Boolean, ByVal patGeburtstag As Date, ByVal patErstkontakt As Global.System.Nullable(Of Date), ByVal patInsertUser As String, ByVal patInsertDate As Global.System.Nullable(Of Date), ByVal patKommentar As String, ByVal patAbgerechnet As Global.System.Nullable(Of Boolean), ByVal pat_mitid As Global.System.Nullable(Of Integer), ByVal patErstKontaktKH As Global.System.Nullable(Of Boolean), ByVal pataktiv As Global.System.Nullable(Of Boolean), ByVal patVersichertennummer As String, ByVal patSterbedatum As Global.System.Nullable(Of Date), ByVal pat_peridMomentan As Global.System.Nullable(Of Integer), ByVal patSterbeKommentar As String, ByVal pat_stoid As Global.System.Nullable(Of Integer), ByVal pat_vmaidVV As Integer, ByVal pat_vmaidPV As Integer, ByVal patMigrationshintergrund As Global.System.Nullable(Of Boolean), ByVal patBemDeckblatt As String, ByVal patSterbeangaben As String, ByVal patSterbeOrtNachWunsch As Global.System.Nullable(Of Boolean), ByVal pat_gleid As Global.System.Nullable(Of Integer), ByVal patZuzahlungsBefreit As Global.System.Nullable(Of Boolean), ByVal pat_vinid As Global.System.Nullable(Of Integer), ByVal patEinnahmeZeiten As String, ByVal patAllergien As String, ByVal patAbgerechnetAm As Global.System.Nullable(Of Date), ByVal patZuListen As Global.System.Nullable(Of Boolean)) As Integer
            If (patNummer Is Nothing) Then
                Throw New Global.System.ArgumentNullException("patNummer")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(patNummer,String)
            End If
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(pat_perid,Integer)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(pat_gkvid,Integer)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(pat_kstid,Integer)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(patIstWeiblich,Boolean)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(patGeburtstag,Date)
            If (patErstkontakt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(patErstkontakt.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (patInsertUser Is Nothing) Then
                Throw New Global.System.ArgumentNullException("patInsertUser")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(patInsertUser,String)
            End If
            If (patInsertDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(patInsertDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (patKommentar Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(patKommentar,String)
            End If
            If (patAbgerechnet.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(patAbgerechnet.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (pat_mitid.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(pat_mitid.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (patErstKontaktKH.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(patErstKontaktKH.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (pataktiv.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(pataktiv.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (patVersichertennummer Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(patVersichertennummer,String)
            End If
            If (patSterbedatum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(patSterbedatum.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (pat_peridMomentan.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(pat_peridMomentan.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (patSterbeKommentar Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(patSterbeKommentar,String)
            End If
            If (pat_stoid.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(pat_stoid.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(pat_vmaidVV,Integer)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(pat_vmaidPV,Integer)
            If (patMigrationshintergrund.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(patMigrationshintergrund.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (patBemDeckblatt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(patBemDeckblatt,String)
            End If
            If (patSterbeangaben Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(patSterbeangaben,String)
            End If
            If (patSterbeOrtNachWunsch.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(patSterbeOrtNachWunsch.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (pat_gleid.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(pat_gleid.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (patZuzahlungsBefreit.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(patZuzahlungsBefreit.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (pat_vinid.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(pat_vinid.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (patEinnahmeZeiten Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(patEinnahmeZeiten,String)
            End If
            If (patAllergien Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(patAllergien,String)
            End If
            If (patAbgerechnetAm.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(patAbgerechnetAm.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (patZuListen.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(patZuListen.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function Update(ByVal patNummer As String, ByVal pat_perid As Integer, ByVal pat_gkvid As Integer, ByVal pat_kstid As Integer, ByVal patIstWeiblich As Boolean, ByVal patGeburtstag As Date, ByVal patErstkontakt As Global.System.Nullable(Of Date), ByVal patInsertUser As String, ByVal patInsertDate As Global.System.Nullable(Of Date), ByVal patKommentar As String, ByVal patAbgerechnet As Global.System.Nullable(Of Boolean), ByVal pat_mitid As Global.System.Nullable(Of Integer), ByVal patErstKontaktKH As Global.System.Nullable(Of Boolean), ByVal pataktiv As Global.System.Nullable(Of Boolean), ByVal patVersichertennummer As String, ByVal patSterbedatum As Global.System.Nullable(Of Date), ByVal pat_peridMomentan As Global.System.Nullable(Of Integer), ByVal patSterbeKommentar As String, ByVal pat_stoid As Global.System.Nullable(Of Integer), ByVal pat_vmaidVV As Integer, ByVal pat_vmaidPV As Integer, ByVal patMigrationshintergrund As Global.System.Nullable(Of Boolean), ByVal patBemDeckblatt As String, ByVal patSterbeangaben As String, ByVal patSterbeOrtNachWunsch As Global.System.Nullable(Of Boolean), ByVal pat_gleid As Global.System.Nullable(Of Integer), ByVal patZuzahlungsBefreit As Global.System.Nullable(Of Boolean), ByVal pat_vinid As Global.System.Nullable(Of Integer), ByVal patEinnahmeZeiten As String, ByVal patAllergien As String, ByVal patAbgerechnetAm As Global.System.Nullable(Of Date), ByVal patZuListen As Global.System.Nullable(Of Boolean), ByVal Original_patid As Integer, ByVal Original_patNummer As String, ByVal Original_pat_perid As Integer, ByVal Original_pat_gkvid As Integer, ByVal Original_pat_kstid As Integer, ByVal Original_patIstWeiblich As Boolean, ByVal Original_patGeburtstag As Date, ByVal Original_patErstkontakt As Global.System.Nullable(Of Date), ByVal Original_patInsertUser As String, ByVal Original_patInsertDate As Global.System.Nullable(Of Date), ByVal Original_patKommentar As String, ByVal Original_patAbgerechnet As Global.System.Nullable(Of Boolean), ByVal Original_pat_mitid As Global.System.Nullable(Of Integer), ByVal Original_patErstKontaktKH As Global.System.Nullable(Of Boolean), ByVal Original_pataktiv As Global.System.Nullable(Of Boolean), ByVal Original_patVersichertennummer As String, ByVal Original_patSterbedatum As Global.System.Nullable(Of Date), ByVal Original_pat_peridMomentan As Global.System.Nullable(Of Integer), ByVal Original_patSterbeKommentar As String, ByVal Original_pat_stoid As Global.System.Nullable(Of Integer), ByVal Original_pat_vmaidVV As Integer, ByVal Original_pat_vmaidPV As Integer, ByVal Original_patMigrationshintergrund As Global.System.Nullable(Of Boolean), ByVal Original_patBemDeckblatt As String, ByVal Original_patSterbeangaben As String, ByVal Original_patSterbeOrtNachWunsch As Global.System.Nullable(Of Boolean), ByVal Original_pat_gleid As Global.System.Nullable(Of Integer), ByVal Original_patZuzahlungsBefreit As Global.System.Nullable(Of Boolean), ByVal Original_pat_vinid As Global.System.Nullable(Of Integer), ByVal Original_patEinnahmeZeiten As String, ByVal Original_patAllergien As String, ByVal Original_patAbgerechnetAm As Global.System.Nullable(Of Date), ByVal Original_patZuListen As Global.System.Nullable(Of Boolean), ByVal patid As Integer) As Integer
            If (patNummer Is Nothing) Then
                Throw New Global.System.ArgumentNullException("patNummer")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(patNummer,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(pat_perid,Integer)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(pat_gkvid,Integer)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(pat_kstid,Integer)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(patIstWeiblich,Boolean)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(patGeburtstag,Date)
            If (patErstkontakt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(patErstkontakt.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (patInsertUser Is Nothing) Then
                Throw New Global.System.ArgumentNullException("patInsertUser")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(patInsertUser,String)
            End If
            If (patInsertDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(patInsertDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (patKommentar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(patKommentar,String)
            End If
            If (patAbgerechnet.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(patAbgerechnet.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (pat_mitid.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(pat_mitid.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (patErstKontaktKH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(patErstKontaktKH.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (pataktiv.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(pataktiv.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (patVersichertennummer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(patVersichertennummer,String)
            End If
            If (patSterbedatum.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(patSterbedatum.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (pat_peridMomentan.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(pat_peridMomentan.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (patSterbeKommentar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(patSterbeKommentar,String)
            End If
            If (pat_stoid.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(pat_stoid.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(pat_vmaidVV,Integer)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(pat_vmaidPV,Integer)
            If (patMigrationshintergrund.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(patMigrationshintergrund.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (patBemDeckblatt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(patBemDeckblatt,String)
            End If
            If (patSterbeangaben Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(patSterbeangaben,String)
            End If
            If (patSterbeOrtNachWunsch.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(patSterbeOrtNachWunsch.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (pat_gleid.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(pat_gleid.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (patZuzahlungsBefreit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(patZuzahlungsBefreit.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (pat_vinid.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(pat_vinid.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (patEinnahmeZeiten Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(patEinnahmeZeiten,String)
            End If
            If (patAllergien Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(patAllergien,String)
            End If
            If (patAbgerechnetAm.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(patAbgerechnetAm.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (patZuListen.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(patZuListen.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_patid,Integer)
            If (Original_patNummer Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_patNummer")
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_patNummer,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_pat_perid,Integer)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_pat_gkvid,Integer)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_pat_kstid,Integer)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_patIstWeiblich,Boolean)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_patGeburtstag,Date)
            If (Original_patErstkontakt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_patErstkontakt.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (Original_patInsertUser Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_patInsertUser")
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_patInsertUser,String)
            End If
            If (Original_patInsertDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_patInsertDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (Original_patKommentar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_patKommentar,String)
            End If
            If (Original_patAbgerechnet.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_patAbgerechnet.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (Original_pat_mitid.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_pat_mitid.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (Original_patErstKontaktKH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_patErstKontaktKH.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (Original_pataktiv.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_pataktiv.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (Original_patVersichertennummer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Original_patVersichertennummer,String)
            End If
            If (Original_patSterbedatum.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Original_patSterbedatum.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (Original_pat_peridMomentan.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_pat_peridMomentan.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (Original_patSterbeKommentar Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_patSterbeKommentar,String)
            End If
            If (Original_pat_stoid.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Original_pat_stoid.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_pat_vmaidVV,Integer)
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_pat_vmaidPV,Integer)
            If (Original_patMigrationshintergrund.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Original_patMigrationshintergrund.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (Original_patBemDeckblatt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_patBemDeckblatt,String)
            End If
            If (Original_patSterbeangaben Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Original_patSterbeangaben,String)
            End If
            If (Original_patSterbeOrtNachWunsch.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Original_patSterbeOrtNachWunsch.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (Original_pat_gleid.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Original_pat_gleid.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (Original_patZuzahlungsBefreit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Original_patZuzahlungsBefreit.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (Original_pat_vinid.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Original_pat_vinid.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (Original_patEinnahmeZeiten Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_patEinnahmeZeiten,String)
            End If
            If (Original_patAllergien Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_patAllergien,String)
            End If
            If (Original_patAbgerechnetAm.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_patAbgerechnetAm.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (Original_patZuListen.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_patZuListen.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(88).Value = CType(patid,Integer)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal patNummer As String, ByVal pat_perid As Integer, ByVal pat_gkvid As Integer, ByVal pat_kstid As Integer, ByVal patIstWeiblich As Boolean, ByVal patGeburtstag As Date, ByVal patErstkontakt As Global.System.Nullable(Of Date), ByVal patInsertUser As String, ByVal patInsertDate As Global.System.Nullable(Of Date), ByVal patKommentar As String, ByVal patAbgerechnet As Global.System.Nullable(Of Boolean), ByVal pat_mitid As Global.System.Nullable(Of Integer), ByVal patErstKontaktKH As Global.System.Nullable(Of Boolean), ByVal pataktiv As Global.System.Nullable(Of Boolean), ByVal patVersichertennummer As String, ByVal patSterbedatum As Global.System.Nullable(Of Date), ByVal pat_peridMomentan As Global.System.Nullable(Of Integer), ByVal patSterbeKommentar As String, ByVal pat_stoid As Global.System.Nullable(Of Integer), ByVal pat_vmaidVV As Integer, ByVal pat_vmaidPV As Integer, ByVal patMigrationshintergrund As Global.System.Nullable(Of Boolean), ByVal patBemDeckblatt As String, ByVal patSterbeangaben As String, ByVal patSterbeOrtNachWunsch As Global.System.Nullable(Of Boolean), ByVal pat_gleid As Global.System.Nullable(Of Integer), ByVal patZuzahlungsBefreit As Global.System.Nullable(Of Boolean), ByVal pat_vinid As Global.System.Nullable(Of Integer), ByVal patEinnahmeZeiten As String, ByVal patAllergien As String, ByVal patAbgerechnetAm As Global.System.Nullable(Of Date), ByVal patZuListen As Global.System.Nullable(Of Boolean), ByVal Original_patid As Integer, ByVal Original_patNummer As String, ByVal Original_pat_perid As Integer, ByVal Original_pat_gkvid As Integer, ByVal Original_pat_kstid As Integer, ByVal Original_patIstWeiblich As Boolean, ByVal Original_patGeburtstag As Date, ByVal Original_patErstkontakt As Global.System.Nullable(Of Date), ByVal Original_patInsertUser As String, ByVal Original_patInsertDate As Global.System.Nullable(Of Date), ByVal Original_patKommentar As String, ByVal Original_patAbgerechnet As Global.System.Nullable(Of Boolean), ByVal Original_pat_mitid As Global.System.Nullable(Of Integer), ByVal Original_patErstKontaktKH As Global.System.Nullable(Of Boolean), ByVal Original_pataktiv As Global.System.Nullable(Of Boolean), ByVal Original_patVersichertennummer As String, ByVal Original_patSterbedatum As Global.System.Nullable(Of Date), ByVal Original_pat_peridMomentan As Global.System.Nullable(Of Integer), ByVal Original_patSterbeKommentar As String, ByVal Original_pat_stoid As Global.System.Nullable(Of Integer), ByVal Original_pat_vmaidVV As Integer, ByVal Original_pat_vmaidPV As Integer, ByVal Original_patMigrationshintergrund As Global.System.Nullable(Of Boolean), ByVal Original_patBemDeckblatt As String, ByVal Original_patSterbeangaben As String, ByVal Original_patSterbeOrtNachWunsch As Global.System.Nullable(Of Boolean), ByVal Original_pat_gleid As Global.System.Nullable(Of Integer), ByVal Original_patZuzahlungsBefreit As Global.System.Nullable(Of Boolean), ByVal Original_pat_vinid As Global.System.Nullable(Of Integer), ByVal Original_patEinnahmeZeiten As String, ByVal Original_patAllergien As String, ByVal Original_patAbgerechnetAm As Global.System.Nullable(Of Date), ByVal Original_patZuListen As Global.System.Nullable(Of Boolean)) As Integer
            Return Me.Update(patNummer, pat_perid, pat_gkvid, pat_kstid, patIstWeiblich, patGeburtstag, patErstkontakt, patInsertUser, patInsertDate, patKommentar, patAbgerechnet, pat_mitid, patErstKontaktKH, pataktiv, patVersichertennummer, patSterbedatum, pat_peridMomentan, patSterbeKommentar, pat_stoid, pat_vmaidVV, pat_vmaidPV, patMigrationshintergrund, patBemDeckblatt, patSterbeangaben, patSterbeOrtNachWunsch, pat_gleid, patZuzahlungsBefreit, pat_vinid, patEinnahmeZeiten, patAllergien, patAbgerechnetAm, patZuListen, Original_patid, Original_patNummer, Original_pat_perid, Original_pat_gkvid, Original_pat_kstid, Original_patIstWeiblich, Original_patGeburtstag, Original_patErstkontakt, Original_patInsertUser, Original_patInsertDate, Original_patKommentar, Original_patAbgerechnet, Original_pat_mitid, Original_patErstKontaktKH, Original_pataktiv, Original_patVersichertennummer, Original_patSterbedatum, Original_pat_peridMomentan, Original_patSterbeKommentar, Original_pat_stoid, Original_pat_vmaidVV, Original_pat_vmaidPV, Original_patMigrationshintergrund, Original_patBemDeckblatt, Original_patSterbeangaben, Original_patSterbeOrtNachWunsch, Original_pat_gleid, Original_patZuzahlungsBefreit, Original_pat_vinid, Original_patEinnahmeZeiten, Original_patAllergien, Original_patAbgerechnetAm, Original_patZuListen, Original_patid)
        End Function
    End Class
End Namespace
