Namespace FNBDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class AcPOSCashBankInMTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "AcPOSCashBankInM"
            tableMapping.ColumnMappings.Add("DocumentNo", "DocumentNo")
            tableMapping.ColumnMappings.Add("BusinessDate", "BusinessDate")
            tableMapping.ColumnMappings.Add("AcLocationID", "AcLocationID")
            tableMapping.ColumnMappings.Add("AcTerminalID", "AcTerminalID")
            tableMapping.ColumnMappings.Add("AcPersonalID", "AcPersonalID")
            tableMapping.ColumnMappings.Add("CashAmountUpdateDate", "CashAmountUpdateDate")
            tableMapping.ColumnMappings.Add("CashAmountUpdateDateTime", "CashAmountUpdateDateTime")
            tableMapping.ColumnMappings.Add("Status", "Status")
            tableMapping.ColumnMappings.Add("ClosedDate", "ClosedDate")
            tableMapping.ColumnMappings.Add("IsSync", "IsSync")
            tableMapping.ColumnMappings.Add("CashAmount", "CashAmount")
            tableMapping.ColumnMappings.Add("TotalBankInAmount", "TotalBankInAmount")
            tableMapping.ColumnMappings.Add("TotalPettyCashAmount", "TotalPettyCashAmount")
            tableMapping.ColumnMappings.Add("TotalOtherAmount", "TotalOtherAmount")
            tableMapping.ColumnMappings.Add("TotalLooseChangeAmount", "TotalLooseChangeAmount")
            tableMapping.ColumnMappings.Add("TotalReconAmount", "TotalReconAmount")
            tableMapping.ColumnMappings.Add("OutstandingAmount", "OutstandingAmount")
            tableMapping.ColumnMappings.Add("CreateBy", "CreateBy")
            tableMapping.ColumnMappings.Add("EditBy", "EditBy")
            tableMapping.ColumnMappings.Add("CreateDate", "CreateDate")
            tableMapping.ColumnMappings.Add("EditDate", "EditDate")
            tableMapping.ColumnMappings.Add("AcPersonalIDClosedBy", "AcPersonalIDClosedBy")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [AcPOSCashBankInM] WHERE (([DocumentNo] = @Original_DocumentNo) AND "& _ 
                "([BusinessDate] = @Original_BusinessDate) AND ([AcLocationID] = @Original_AcLoc"& _ 
                "ationID) AND ([AcTerminalID] = @Original_AcTerminalID) AND ([AcPersonalID] = @Or"& _ 
                "iginal_AcPersonalID) AND ([CashAmountUpdateDate] = @Original_CashAmountUpdateDat"& _ 
                "e) AND ([CashAmountUpdateDateTime] = @Original_CashAmountUpdateDateTime) AND ([S"& _ 
                "tatus] = @Original_Status) AND ((@IsNull_AcPersonalIDClosedBy = 1 AND [AcPersona"& _ 
                "lIDClosedBy] IS NULL) OR ([AcPersonalIDClosedBy] = @Original_AcPersonalIDClosedB"& _ 
                "y)) AND ((@IsNull_ClosedDate = 1 AND [ClosedDate] IS NULL) OR ([ClosedDate] = @O"& _ 
                "riginal_ClosedDate)) AND ([IsSync] = @Original_IsSync) AND ([CashAmount] = @Orig"& _ 
                "inal_CashAmount) AND ([TotalBankInAmount] = @Original_TotalBankInAmount) AND ([T"& _ 
                "otalPettyCashAmount] = @Original_TotalPettyCashAmount) AND ([TotalOtherAmount] ="& _ 
                " @Original_TotalOtherAmount) AND ([TotalLooseChangeAmount] = @Original_TotalLoos"& _ 
                "eChangeAmount) AND ([TotalReconAmount] = @Original_TotalReconAmount) AND ([Outst"& _ 
                "andingAmount] = @Original_OutstandingAmount) AND ([CreateBy] = @Original_CreateB"& _ 
                "y) AND ([CreateDate] = @Original_CreateDate) AND ([EditBy] = @Original_EditBy) A"& _ 
                "ND ([EditDate] = @Original_EditDate))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DocumentNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BusinessDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BusinessDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcLocationID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcLocationID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcTerminalID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcTerminalID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcPersonalID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcPersonalID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CashAmountUpdateDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CashAmountUpdateDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CashAmountUpdateDateTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CashAmountUpdateDateTime", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Status", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Status", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_AcPersonalIDClosedBy", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcPersonalIDClosedBy", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcPersonalIDClosedBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcPersonalIDClosedBy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ClosedDate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClosedDate", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ClosedDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClosedDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IsSync", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSync", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CashAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "CashAmount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TotalBankInAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "TotalBankInAmount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TotalPettyCashAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "TotalPettyCashAmount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TotalOtherAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "TotalOtherAmount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TotalLooseChangeAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "TotalLooseChangeAmount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TotalReconAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "TotalReconAmount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OutstandingAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "OutstandingAmount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CreateBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreateBy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CreateDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreateDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EditBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EditBy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EditDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EditDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [AcPOSCashBankInM] ([DocumentNo], [BusinessDate], [AcLocationID], [Ac"& _ 
                "TerminalID], [AcPersonalID], [CashAmountUpdateDate], [CashAmountUpdateDateTime]"& _ 
                ", [Status], [AcPersonalIDClosedBy], [ClosedDate], [IsSync], [CashAmount], [Total"& _ 
                "BankInAmount], [TotalPettyCashAmount], [TotalOtherAmount], [TotalLooseChangeAmou"& _ 
                "nt], [TotalReconAmount], [OutstandingAmount], [CreateBy], [CreateDate], [EditBy]"& _ 
                ", [EditDate]) VALUES (@DocumentNo, @BusinessDate, @AcLocationID, @AcTerminalID, "& _ 
                "@AcPersonalID, @CashAmountUpdateDate, @CashAmountUpdateDateTime, @Status, @AcPer"& _ 
                "sonalIDClosedBy, @ClosedDate, @IsSync, @CashAmount, @TotalBankInAmount, @TotalPe"& _ 
                "ttyCashAmount, @TotalOtherAmount, @TotalLooseChangeAmount, @TotalReconAmount, @O"& _ 
                "utstandingAmount, @CreateBy, @CreateDate, @EditBy, @EditDate);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT DocumentNo, BusinessDate, AcL"& _ 
                "ocationID, AcTerminalID, AcPersonalID, CashAmountUpdateDate, CashAmountUpdateDat"& _ 
                "eTime, Status, AcPersonalIDClosedBy, ClosedDate, IsSync, CashAmount, TotalBankIn"& _ 
                "Amount, TotalPettyCashAmount, TotalOtherAmount, TotalLooseChangeAmount, TotalRec"& _ 
                "onAmount, OutstandingAmount, CreateBy, CreateDate, EditBy, EditDate FROM AcPOSCa"& _ 
                "shBankInM WHERE (DocumentNo = @DocumentNo)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocumentNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BusinessDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BusinessDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcLocationID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcLocationID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcTerminalID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcTerminalID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcPersonalID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcPersonalID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CashAmountUpdateDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CashAmountUpdateDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CashAmountUpdateDateTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CashAmountUpdateDateTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Status", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcPersonalIDClosedBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcPersonalIDClosedBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClosedDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClosedDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsSync", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSync", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CashAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "CashAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TotalBankInAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "TotalBankInAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TotalPettyCashAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "TotalPettyCashAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TotalOtherAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "TotalOtherAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TotalLooseChangeAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "TotalLooseChangeAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TotalReconAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "TotalReconAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OutstandingAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "OutstandingAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreateBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreateBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreateDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreateDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EditBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EditBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EditDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EditDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [AcPOSCashBankInM] SET [DocumentNo] = @DocumentNo, [BusinessDate] = @Busin"& _ 
                "essDate, [AcLocationID] = @AcLocationID, [AcTerminalID] = @AcTerminalID, [AcPers"& _ 
                "onalID] = @AcPersonalID, [CashAmountUpdateDate] = @CashAmountUpdateDate, [CashAm"& _ 
                "ountUpdateDateTime] = @CashAmountUpdateDateTime, [Status] = @Status, [AcPersonal"& _ 
                "IDClosedBy] = @AcPersonalIDClosedBy, [ClosedDate] = @ClosedDate, [IsSync] = @IsS"& _ 
                "ync, [CashAmount] = @CashAmount, [TotalBankInAmount] = @TotalBankInAmount, [Total"& _ 
                "PettyCashAmount] = @TotalPettyCashAmount, [TotalOtherAmount] = @TotalOtherAmount"& _ 
                ", [TotalLooseChangeAmount] = @TotalLooseChangeAmount, [TotalReconAmount] = @Tota"& _ 
                "lReconAmount, [OutstandingAmount] = @OutstandingAmount, [CreateBy] = @CreateBy, "& _ 
                "[CreateDate] = @CreateDate, [EditBy] = @EditBy, [EditDate] = @EditDate WHERE (([D"& _ 
                "ocumentNo] = @Original_DocumentNo) AND ([BusinessDate] = @Original_BusinessDate)"& _ 
                " AND ([AcLocationID] = @Original_AcLocationID) AND ([AcTerminalID] = @Original_A"& _ 
                "cTerminalID) AND ([AcPersonalID] = @Original_AcPersonalID) AND ([CashAmountUpdat"& _ 
                "eDate] = @Original_CashAmountUpdateDate) AND ([CashAmountUpdateDateTime] = @Orig"& _ 
                "inal_CashAmountUpdateDateTime) AND ([Status] = @Original_Status) AND ((@IsNull_A"& _ 
                "cPersonalIDClosedBy = 1 AND [AcPersonalIDClosedBy] IS NULL) OR ([AcPersonalIDClo"& _ 
                "sedBy] = @Original_AcPersonalIDClosedBy)) AND ((@IsNull_ClosedDate = 1 AND [Clos"& _ 
                "edDate] IS NULL) OR ([ClosedDate] = @Original_ClosedDate)) AND ([IsSync] = @Orig"& _ 
                "inal_IsSync) AND ([CashAmount] = @Original_CashAmount) AND ([TotalBankInAmount] "& _ 
                "= @Original_TotalBankInAmount) AND ([TotalPettyCashAmount] = @Original_TotalPett"& _ 
                "yCashAmount) AND ([TotalOtherAmount] = @Original_TotalOtherAmount) AND ([TotalLo"& _ 
                "oseChangeAmount] = @Original_TotalLooseChangeAmount) AND ([TotalReconAmount] = @"& _ 
                "Original_TotalReconAmount) AND ([OutstandingAmount] = @Original_OutstandingAmount"& _ 
                ") AND ([CreateBy] = @Original_CreateBy) AND ([CreateDate] = @Original_CreateDate"& _ 
                ") AND ([EditBy] = @Original_EditBy) AND ([EditDate] = @Original_EditDate));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT DocumentNo, BusinessD"& _ 
                "ate, AcLocationID, AcTerminalID, AcPersonalID, CashAmountUpdateDate, CashAmountU"& _ 
                "pdateDateTime, Status, AcPersonalIDClosedBy, ClosedDate, IsSync, CashAmount, Tot"& _ 
                "alBankInAmount, TotalPettyCashAmount, TotalOtherAmount, TotalLooseChangeAmount, "& _ 
                "TotalReconAmount, OutstandingAmount, CreateBy, CreateDate, EditBy, EditDate FROM"& _ 
                " AcPOSCashBankInM WHERE (DocumentNo = @DocumentNo)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocumentNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BusinessDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BusinessDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcLocationID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcLocationID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcTerminalID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcTerminalID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcPersonalID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcPersonalID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CashAmountUpdateDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CashAmountUpdateDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CashAmountUpdateDateTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CashAmountUpdateDateTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Status", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcPersonalIDClosedBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcPersonalIDClosedBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClosedDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClosedDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsSync", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSync", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CashAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "CashAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TotalBankInAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "TotalBankInAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TotalPettyCashAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "TotalPettyCashAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TotalOtherAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "TotalOtherAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TotalLooseChangeAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "TotalLooseChangeAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TotalReconAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "TotalReconAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OutstandingAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "OutstandingAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreateBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreateBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreateDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreateDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EditBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EditBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EditDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EditDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DocumentNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BusinessDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BusinessDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcLocationID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcLocationID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcTerminalID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcTerminalID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcPersonalID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcPersonalID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CashAmountUpdateDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CashAmountUpdateDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CashAmountUpdateDateTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CashAmountUpdateDateTime", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Status", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Status", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_AcPersonalIDClosedBy", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcPersonalIDClosedBy", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcPersonalIDClosedBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcPersonalIDClosedBy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ClosedDate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClosedDate", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ClosedDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClosedDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IsSync", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSync", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CashAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "CashAmount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TotalBankInAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "TotalBankInAmount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TotalPettyCashAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "TotalPettyCashAmount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TotalOtherAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "TotalOtherAmount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TotalLooseChangeAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "TotalLooseChangeAmount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TotalReconAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "TotalReconAmount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OutstandingAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "OutstandingAmount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CreateBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreateBy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CreateDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreateDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EditBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EditBy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EditDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EditDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.FNBConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        DocumentNo, BusinessDate, AcLocationID, AcTerminalID, AcPersonalID"& _ 
                ", CashAmountUpdateDate, CashAmountUpdateDateTime, Status, AcPersonalIDClosedBy,"& _ 
                " ClosedDate, IsSync, CashAmount, TotalBankInAmount, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                "& _ 
                "         TotalPettyCashAmount, TotalOtherAmount, TotalLooseChangeAmount, TotalRecon"& _ 
                "Amount, OutstandingAmount, CreateBy, CreateDate, EditBy, EditDate"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            AcPOSCashB"& _ 
                "ankInM"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As FNBDataSet.AcPOSCashBankInMDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As FNBDataSet.AcPOSCashBankInMDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As FNBDataSet.AcPOSCashBankInMDataTable = New FNBDataSet.AcPOSCashBankInMDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As FNBDataSet.AcPOSCashBankInMDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As FNBDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "AcPOSCashBankInM")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete( _
                    ByVal Original_DocumentNo As String,  _
                    ByVal Original_BusinessDate As Date,  _
                    ByVal Original_AcLocationID As String,  _
                    ByVal Original_AcTerminalID As String,  _
                    ByVal Original_AcPersonalID As String,  _
                    ByVal Original_CashAmountUpdateDate As Date,  _
                    ByVal Original_CashAmountUpdateDateTime As Date,  _
                    ByVal Original_Status As String,  _
                    ByVal Original_AcPersonalIDClosedBy As String,  _
                    ByVal Original_ClosedDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_IsSync As String,  _
                    ByVal Original_CashAmount As Decimal,  _
                    ByVal Original_TotalBankInAmount As Decimal,  _
                    ByVal Original_TotalPettyCashAmount As Decimal,  _
                    ByVal Original_TotalOtherAmount As Decimal,  _
                    ByVal Original_TotalLooseChangeAmount As Decimal,  _
                    ByVal Original_TotalReconAmount As Decimal,  _
                    ByVal Original_OutstandingAmount As Decimal,  _
                    ByVal Original_CreateBy As String,  _
                    ByVal Original_CreateDate As Date,  _
                    ByVal Original_EditBy As String,  _
                    ByVal Original_EditDate As Date) As Integer
            If (Original_DocumentNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DocumentNo")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_DocumentNo,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_BusinessDate,Date)
            If (Original_AcLocationID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcLocationID")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_AcLocationID,String)
            End If
            If (Original_AcTerminalID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcTerminalID")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_AcTerminalID,String)
            End If
            If (Original_AcPersonalID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcPersonalID")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_AcPersonalID,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_CashAmountUpdateDate,Date)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_CashAmountUpdateDateTime,Date)
            If (Original_Status Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Status")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Status,String)
            End If
            If (Original_AcPersonalIDClosedBy Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_AcPersonalIDClosedBy,String)
            End If
            If (Original_ClosedDate.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_ClosedDate.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Original_IsSync Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IsSync")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_IsSync,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_CashAmount,Decimal)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_TotalBankInAmount,Decimal)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_TotalPettyCashAmount,Decimal)
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_TotalOtherAmount,Decimal)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_TotalLooseChangeAmount,Decimal)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_TotalReconAmount,Decimal)
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_OutstandingAmount,Decimal)
            If (Original_CreateBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CreateBy")
            Else
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_CreateBy,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_CreateDate,Date)
            If (Original_EditBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EditBy")
            Else
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_EditBy,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_EditDate,Date)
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal DocumentNo As String,  _
                    ByVal BusinessDate As Date,  _
                    ByVal AcLocationID As String,  _
                    ByVal AcTerminalID As String,  _
                    ByVal AcPersonalID As String,  _
                    ByVal CashAmountUpdateDate As Date,  _
                    ByVal CashAmountUpdateDateTime As Date,  _
                    ByVal Status As String,  _
                    ByVal AcPersonalIDClosedBy As String,  _
                    ByVal ClosedDate As Global.System.Nullable(Of Date),  _
                    ByVal IsSync As String,  _
                    ByVal CashAmount As Decimal,  _
                    ByVal TotalBankInAmount As Decimal,  _
                    ByVal TotalPettyCashAmount As Decimal,  _
                    ByVal TotalOtherAmount As Decimal,  _
                    ByVal TotalLooseChangeAmount As Decimal,  _
                    ByVal TotalReconAmount As Decimal,  _
                    ByVal OutstandingAmount As Decimal,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date) As Integer
            If (DocumentNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DocumentNo")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(DocumentNo,String)
            End If
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(BusinessDate,Date)
            If (AcLocationID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcLocationID")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(AcLocationID,String)
            End If
            If (AcTerminalID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcTerminalID")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(AcTerminalID,String)
            End If
            If (AcPersonalID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcPersonalID")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(AcPersonalID,String)
            End If
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(CashAmountUpdateDate,Date)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(CashAmountUpdateDateTime,Date)
            If (Status Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Status")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Status,String)
            End If
            If (AcPersonalIDClosedBy Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(AcPersonalIDClosedBy,String)
            End If
            If (ClosedDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(ClosedDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (IsSync Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IsSync")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(IsSync,String)
            End If
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(CashAmount,Decimal)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(TotalBankInAmount,Decimal)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(TotalPettyCashAmount,Decimal)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(TotalOtherAmount,Decimal)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(TotalLooseChangeAmount,Decimal)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(TotalReconAmount,Decimal)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(OutstandingAmount,Decimal)
            If (CreateBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CreateBy")
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(CreateBy,String)
            End If
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(CreateDate,Date)
            If (EditBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EditBy")
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(EditBy,String)
            End If
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(EditDate,Date)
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal DocumentNo As String,  _
                    ByVal BusinessDate As Date,  _
                    ByVal AcLocationID As String,  _
                    ByVal AcTerminalID As String,  _
                    ByVal AcPersonalID As String,  _
                    ByVal CashAmountUpdateDate As Date,  _
                    ByVal CashAmountUpdateDateTime As Date,  _
                    ByVal Status As String,  _
                    ByVal AcPersonalIDClosedBy As String,  _
                    ByVal ClosedDate As Global.System.Nullable(Of Date),  _
                    ByVal IsSync As String,  _
                    ByVal CashAmount As Decimal,  _
                    ByVal TotalBankInAmount As Decimal,  _
                    ByVal TotalPettyCashAmount As Decimal,  _
                    ByVal TotalOtherAmount As Decimal,  _
                    ByVal TotalLooseChangeAmount As Decimal,  _
                    ByVal TotalReconAmount As Decimal,  _
                    ByVal OutstandingAmount As Decimal,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Original_DocumentNo As String,  _
                    ByVal Original_BusinessDate As Date,  _
                    ByVal Original_AcLocationID As String,  _
                    ByVal Original_AcTerminalID As String,  _
                    ByVal Original_AcPersonalID As String,  _
                    ByVal Original_CashAmountUpdateDate As Date,  _
                    ByVal Original_CashAmountUpdateDateTime As Date,  _
                    ByVal Original_Status As String,  _
                    ByVal Original_AcPersonalIDClosedBy As String,  _
                    ByVal Original_ClosedDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_IsSync As String,  _
                    ByVal Original_CashAmount As Decimal,  _
                    ByVal Original_TotalBankInAmount As Decimal,  _
                    ByVal Original_TotalPettyCashAmount As Decimal,  _
                    ByVal Original_TotalOtherAmount As Decimal,  _
                    ByVal Original_TotalLooseChangeAmount As Decimal,  _
                    ByVal Original_TotalReconAmount As Decimal,  _
                    ByVal Original_OutstandingAmount As Decimal,  _
                    ByVal Original_CreateBy As String,  _
                    ByVal Original_CreateDate As Date,  _
                    ByVal Original_EditBy As String,  _
                    ByVal Original_EditDate As Date) As Integer
            If (DocumentNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DocumentNo")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(DocumentNo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(BusinessDate,Date)
            If (AcLocationID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcLocationID")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(AcLocationID,String)
            End If
            If (AcTerminalID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcTerminalID")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(AcTerminalID,String)
            End If
            If (AcPersonalID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcPersonalID")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(AcPersonalID,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(CashAmountUpdateDate,Date)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(CashAmountUpdateDateTime,Date)
            If (Status Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Status")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Status,String)
            End If
            If (AcPersonalIDClosedBy Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(AcPersonalIDClosedBy,String)
            End If
            If (ClosedDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(ClosedDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (IsSync Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IsSync")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(IsSync,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(CashAmount,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(TotalBankInAmount,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(TotalPettyCashAmount,Decimal)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(TotalOtherAmount,Decimal)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(TotalLooseChangeAmount,Decimal)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(TotalReconAmount,Decimal)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(OutstandingAmount,Decimal)
            If (CreateBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CreateBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(CreateBy,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(CreateDate,Date)
            If (EditBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EditBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(EditBy,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(EditDate,Date)
            If (Original_DocumentNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DocumentNo")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_DocumentNo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_BusinessDate,Date)
            If (Original_AcLocationID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcLocationID")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_AcLocationID,String)
            End If
            If (Original_AcTerminalID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcTerminalID")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_AcTerminalID,String)
            End If
            If (Original_AcPersonalID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcPersonalID")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_AcPersonalID,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_CashAmountUpdateDate,Date)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_CashAmountUpdateDateTime,Date)
            If (Original_Status Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Status")
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_Status,String)
            End If
            If (Original_AcPersonalIDClosedBy Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_AcPersonalIDClosedBy,String)
            End If
            If (Original_ClosedDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_ClosedDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (Original_IsSync Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IsSync")
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_IsSync,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_CashAmount,Decimal)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_TotalBankInAmount,Decimal)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_TotalPettyCashAmount,Decimal)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_TotalOtherAmount,Decimal)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_TotalLooseChangeAmount,Decimal)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_TotalReconAmount,Decimal)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_OutstandingAmount,Decimal)
            If (Original_CreateBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CreateBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_CreateBy,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_CreateDate,Date)
            If (Original_EditBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EditBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_EditBy,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_EditDate,Date)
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal BusinessDate As Date,  _
                    ByVal AcLocationID As String,  _
                    ByVal AcTerminalID As String,  _
                    ByVal AcPersonalID As String,  _
                    ByVal CashAmountUpdateDate As Date,  _
                    ByVal CashAmountUpdateDateTime As Date,  _
                    ByVal Status As String,  _
                    ByVal AcPersonalIDClosedBy As String,  _
                    ByVal ClosedDate As Global.System.Nullable(Of Date),  _
                    ByVal IsSync As String,  _
                    ByVal CashAmount As Decimal,  _
                    ByVal TotalBankInAmount As Decimal,  _
                    ByVal TotalPettyCashAmount As Decimal,  _
                    ByVal TotalOtherAmount As Decimal,  _
                    ByVal TotalLooseChangeAmount As Decimal,  _
                    ByVal TotalReconAmount As Decimal,  _
                    ByVal OutstandingAmount As Decimal,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Original_DocumentNo As String,  _
                    ByVal Original_BusinessDate As Date,  _
                    ByVal Original_AcLocationID As String,  _
                    ByVal Original_AcTerminalID As String,  _
                    ByVal Original_AcPersonalID As String,  _
                    ByVal Original_CashAmountUpdateDate As Date,  _
                    ByVal Original_CashAmountUpdateDateTime As Date,  _
                    ByVal Original_Status As String,  _
                    ByVal Original_AcPersonalIDClosedBy As String,  _
                    ByVal Original_ClosedDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_IsSync As String,  _
                    ByVal Original_CashAmount As Decimal,  _
                    ByVal Original_TotalBankInAmount As Decimal,  _
                    ByVal Original_TotalPettyCashAmount As Decimal,  _
                    ByVal Original_TotalOtherAmount As Decimal,  _
                    ByVal Original_TotalLooseChangeAmount As Decimal,  _
                    ByVal Original_TotalReconAmount As Decimal,  _
                    ByVal Original_OutstandingAmount As Decimal,  _
                    ByVal Original_CreateBy As String,  _
                    ByVal Original_CreateDate As Date,  _
                    ByVal Original_EditBy As String,  _
                    ByVal Original_EditDate As Date) As Integer
            Return Me.Update(Original_DocumentNo, BusinessDate, AcLocationID, AcTerminalID, AcPersonalID, CashAmountUpdateDate, CashAmountUpdateDateTime, Status, AcPersonalIDClosedBy, ClosedDate, IsSync, CashAmount, TotalBankInAmount, TotalPettyCashAmount, TotalOtherAmount, TotalLooseChangeAmount, TotalReconAmount, OutstandingAmount, CreateBy, CreateDate, EditBy, EditDate, Original_DocumentNo, Original_BusinessDate, Original_AcLocationID, Original_AcTerminalID, Original_AcPersonalID, Original_CashAmountUpdateDate, Original_CashAmountUpdateDateTime, Original_Status, Original_AcPersonalIDClosedBy, Original_ClosedDate, Original_IsSync, Original_CashAmount, Original_TotalBankInAmount, Original_TotalPettyCashAmount, Original_TotalOtherAmount, Original_TotalLooseChangeAmount, Original_TotalReconAmount, Original_OutstandingAmount, Original_CreateBy, Original_CreateDate, Original_EditBy, Original_EditDate)
        End Function
    End Class
    
End Namespace
