Option Strict Off
Option Explicit On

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
    Public Class AcPOSCashBankInDTableAdapter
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
            tableMapping.DataSetTable = "AcPOSCashBankInD"
            tableMapping.ColumnMappings.Add("AcPOSCashBankInDID", "AcPOSCashBankInDID")
            tableMapping.ColumnMappings.Add("DocumentNo", "DocumentNo")
            tableMapping.ColumnMappings.Add("ItemNo", "ItemNo")
            tableMapping.ColumnMappings.Add("BankInAmount", "BankInAmount")
            tableMapping.ColumnMappings.Add("BankInRemark", "BankInRemark")
            tableMapping.ColumnMappings.Add("PettyCashAmount", "PettyCashAmount")
            tableMapping.ColumnMappings.Add("PettyCashRemark", "PettyCashRemark")
            tableMapping.ColumnMappings.Add("OtherAmount", "OtherAmount")
            tableMapping.ColumnMappings.Add("OtherRemark", "OtherRemark")
            tableMapping.ColumnMappings.Add("LooseChangeAmount", "LooseChangeAmount")
            tableMapping.ColumnMappings.Add("BeginTime", "BeginTime")
            tableMapping.ColumnMappings.Add("EndTime", "EndTime")
            tableMapping.ColumnMappings.Add("CreateBy", "CreateBy")
            tableMapping.ColumnMappings.Add("EditBy", "EditBy")
            tableMapping.ColumnMappings.Add("CreateDate", "CreateDate")
            tableMapping.ColumnMappings.Add("EditDate", "EditDate")
            tableMapping.ColumnMappings.Add("ActionDate", "ActionDate")
            tableMapping.ColumnMappings.Add("AcPersonalID", "AcPersonalID")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [AcPOSCashBankInD] WHERE (([AcPOSCashBankInDID] = @Original_AcPOSCas"& _ 
                "hBankInDID) AND ([DocumentNo] = @Original_DocumentNo) AND ([ItemNo] = @Original_"& _ 
                "ItemNo) AND ([ActionDate] = @Original_ActionDate) AND ([AcPersonalID] = @Origina"& _ 
                "l_AcPersonalID) AND ([BankInAmount] = @Original_BankInAmount) AND ((@IsNull_Bank"& _ 
                "InRemark = 1 AND [BankInRemark] IS NULL) OR ([BankInRemark] = @Original_BankInRe"& _ 
                "mark)) AND ([PettyCashAmount] = @Original_PettyCashAmount) AND ((@IsNull_PettyCa"& _ 
                "shRemark = 1 AND [PettyCashRemark] IS NULL) OR ([PettyCashRemark] = @Original_Pe"& _ 
                "ttyCashRemark)) AND ([OtherAmount] = @Original_OtherAmount) AND ((@IsNull_OtherR"& _ 
                "emark = 1 AND [OtherRemark] IS NULL) OR ([OtherRemark] = @Original_OtherRemark))"& _ 
                " AND ([LooseChangeAmount] = @Original_LooseChangeAmount) AND ([BeginTime] = @Ori"& _ 
                "ginal_BeginTime) AND ([EndTime] = @Original_EndTime) AND ([CreateBy] = @Original"& _ 
                "_CreateBy) AND ([CreateDate] = @Original_CreateDate) AND ([EditBy] = @Original_E"& _ 
                "ditBy) AND ([EditDate] = @Original_EditDate))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcPOSCashBankInDID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcPOSCashBankInDID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DocumentNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ActionDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActionDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcPersonalID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcPersonalID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BankInAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "BankInAmount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_BankInRemark", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BankInRemark", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BankInRemark", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BankInRemark", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PettyCashAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "PettyCashAmount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PettyCashRemark", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PettyCashRemark", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PettyCashRemark", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PettyCashRemark", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OtherAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "OtherAmount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_OtherRemark", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OtherRemark", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OtherRemark", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OtherRemark", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LooseChangeAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "LooseChangeAmount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BeginTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BeginTime", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EndTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EndTime", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CreateBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreateBy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CreateDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreateDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EditBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EditBy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EditDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EditDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [AcPOSCashBankInD] ([AcPOSCashBankInDID], [DocumentNo], [ItemNo], [Ac"& _ 
                "tionDate], [AcPersonalID], [BankInAmount], [BankInRemark], [PettyCashAmount], [P"& _ 
                "ettyCashRemark], [OtherAmount], [OtherRemark], [LooseChangeAmount], [BeginTime],"& _ 
                " [EndTime], [CreateBy], [CreateDate], [EditBy], [EditDate]) VALUES (@AcPOSCashBa"& _ 
                "nkInDID, @DocumentNo, @ItemNo, @ActionDate, @AcPersonalID, @BankInAmount, @BankI"& _ 
                "nRemark, @PettyCashAmount, @PettyCashRemark, @OtherAmount, @OtherRemark, @LooseC"& _ 
                "hangeAmount, @BeginTime, @EndTime, @CreateBy, @CreateDate, @EditBy, @EditDate);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT AcPOSCashBankInDID"& _ 
                ", DocumentNo, ItemNo, ActionDate, AcPersonalID, BankInAmount, BankInRemark, Pett"& _ 
                "yCashAmount, PettyCashRemark, OtherAmount, OtherRemark, LooseChangeAmount, Begin"& _ 
                "Time, EndTime, CreateBy, CreateDate, EditBy, EditDate FROM AcPOSCashBankInD WHER"& _ 
                "E (AcPOSCashBankInDID = @AcPOSCashBankInDID)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcPOSCashBankInDID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcPOSCashBankInDID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocumentNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ActionDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActionDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcPersonalID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcPersonalID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BankInAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "BankInAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BankInRemark", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BankInRemark", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PettyCashAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "PettyCashAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PettyCashRemark", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PettyCashRemark", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OtherAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "OtherAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OtherRemark", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OtherRemark", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LooseChangeAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "LooseChangeAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BeginTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BeginTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EndTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EndTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreateBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreateBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreateDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreateDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EditBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EditBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EditDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EditDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [AcPOSCashBankInD] SET [AcPOSCashBankInDID] = @AcPOSCashBankInDID, [Docume"& _ 
                "ntNo] = @DocumentNo, [ItemNo] = @ItemNo, [ActionDate] = @ActionDate, [AcPersonal"& _ 
                "ID] = @AcPersonalID, [BankInAmount] = @BankInAmount, [BankInRemark] = @BankInRem"& _ 
                "ark, [PettyCashAmount] = @PettyCashAmount, [PettyCashRemark] = @PettyCashRemark, "& _ 
                "[OtherAmount] = @OtherAmount, [OtherRemark] = @OtherRemark, [LooseChangeAmount] "& _ 
                "= @LooseChangeAmount, [BeginTime] = @BeginTime, [EndTime] = @EndTime, [CreateBy]"& _ 
                " = @CreateBy, [CreateDate] = @CreateDate, [EditBy] = @EditBy, [EditDate] = @EditD"& _ 
                "ate WHERE (([AcPOSCashBankInDID] = @Original_AcPOSCashBankInDID) AND ([DocumentN"& _ 
                "o] = @Original_DocumentNo) AND ([ItemNo] = @Original_ItemNo) AND ([ActionDate] ="& _ 
                " @Original_ActionDate) AND ([AcPersonalID] = @Original_AcPersonalID) AND ([BankI"& _ 
                "nAmount] = @Original_BankInAmount) AND ((@IsNull_BankInRemark = 1 AND [BankInRem"& _ 
                "ark] IS NULL) OR ([BankInRemark] = @Original_BankInRemark)) AND ([PettyCashAmoun"& _ 
                "t] = @Original_PettyCashAmount) AND ((@IsNull_PettyCashRemark = 1 AND [PettyCash"& _ 
                "Remark] IS NULL) OR ([PettyCashRemark] = @Original_PettyCashRemark)) AND ([Other"& _ 
                "Amount] = @Original_OtherAmount) AND ((@IsNull_OtherRemark = 1 AND [OtherRemark]"& _ 
                " IS NULL) OR ([OtherRemark] = @Original_OtherRemark)) AND ([LooseChangeAmount] ="& _ 
                " @Original_LooseChangeAmount) AND ([BeginTime] = @Original_BeginTime) AND ([EndT"& _ 
                "ime] = @Original_EndTime) AND ([CreateBy] = @Original_CreateBy) AND ([CreateDate]"& _ 
                " = @Original_CreateDate) AND ([EditBy] = @Original_EditBy) AND ([EditDate] = @Or"& _ 
                "iginal_EditDate));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT AcPOSCashBankInDID, DocumentNo, ItemNo, Act"& _ 
                "ionDate, AcPersonalID, BankInAmount, BankInRemark, PettyCashAmount, PettyCashRem"& _ 
                "ark, OtherAmount, OtherRemark, LooseChangeAmount, BeginTime, EndTime, CreateBy, "& _ 
                "CreateDate, EditBy, EditDate FROM AcPOSCashBankInD WHERE (AcPOSCashBankInDID = @"& _ 
                "AcPOSCashBankInDID)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcPOSCashBankInDID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcPOSCashBankInDID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocumentNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ActionDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActionDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcPersonalID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcPersonalID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BankInAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "BankInAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BankInRemark", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BankInRemark", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PettyCashAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "PettyCashAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PettyCashRemark", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PettyCashRemark", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OtherAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "OtherAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OtherRemark", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OtherRemark", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LooseChangeAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "LooseChangeAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BeginTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BeginTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EndTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EndTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreateBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreateBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreateDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreateDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EditBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EditBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EditDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EditDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcPOSCashBankInDID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcPOSCashBankInDID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DocumentNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ActionDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActionDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcPersonalID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcPersonalID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BankInAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "BankInAmount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_BankInRemark", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BankInRemark", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BankInRemark", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BankInRemark", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PettyCashAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "PettyCashAmount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PettyCashRemark", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PettyCashRemark", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PettyCashRemark", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PettyCashRemark", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OtherAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "OtherAmount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_OtherRemark", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OtherRemark", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OtherRemark", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OtherRemark", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LooseChangeAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "LooseChangeAmount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BeginTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BeginTime", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EndTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EndTime", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CreateBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreateBy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CreateDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreateDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EditBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EditBy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EditDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EditDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.TouchFNB.My.MySettings.Default.FNBConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        AcPOSCashBankInDID, DocumentNo, ItemNo, ActionDate, AcPersonalID,"& _ 
                " BankInAmount, BankInRemark, PettyCashAmount, PettyCashRemark, OtherAmount, Othe"& _ 
                "rRemark, LooseChangeAmount, BeginTime, EndTime, CreateBy, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Create"& _ 
                "Date, EditBy, EditDate"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            AcPOSCashBankInD"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As FNBDataSet.AcPOSCashBankInDDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As FNBDataSet.AcPOSCashBankInDDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As FNBDataSet.AcPOSCashBankInDDataTable = New FNBDataSet.AcPOSCashBankInDDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As FNBDataSet.AcPOSCashBankInDDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As FNBDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "AcPOSCashBankInD")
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
        Public Overloads Overridable Function Delete(ByVal Original_AcPOSCashBankInDID As String, ByVal Original_DocumentNo As String, ByVal Original_ItemNo As Integer, ByVal Original_ActionDate As Date, ByVal Original_AcPersonalID As String, ByVal Original_BankInAmount As Decimal, ByVal Original_BankInRemark As String, ByVal Original_PettyCashAmount As Decimal, ByVal Original_PettyCashRemark As String, ByVal Original_OtherAmount As Decimal, ByVal Original_OtherRemark As String, ByVal Original_LooseChangeAmount As Decimal, ByVal Original_BeginTime As Date, ByVal Original_EndTime As Date, ByVal Original_CreateBy As String, ByVal Original_CreateDate As Date, ByVal Original_EditBy As String, ByVal Original_EditDate As Date) As Integer
            If (Original_AcPOSCashBankInDID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcPOSCashBankInDID")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_AcPOSCashBankInDID,String)
            End If
            If (Original_DocumentNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DocumentNo")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_DocumentNo,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_ItemNo,Integer)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_ActionDate,Date)
            If (Original_AcPersonalID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcPersonalID")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_AcPersonalID,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_BankInAmount,Decimal)
            If (Original_BankInRemark Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_BankInRemark,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_PettyCashAmount,Decimal)
            If (Original_PettyCashRemark Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_PettyCashRemark,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_OtherAmount,Decimal)
            If (Original_OtherRemark Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_OtherRemark,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_LooseChangeAmount,Decimal)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_BeginTime,Date)
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_EndTime,Date)
            If (Original_CreateBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CreateBy")
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_CreateBy,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_CreateDate,Date)
            If (Original_EditBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EditBy")
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_EditBy,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_EditDate,Date)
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
        Public Overloads Overridable Function Insert(ByVal AcPOSCashBankInDID As String, ByVal DocumentNo As String, ByVal ItemNo As Integer, ByVal ActionDate As Date, ByVal AcPersonalID As String, ByVal BankInAmount As Decimal, ByVal BankInRemark As String, ByVal PettyCashAmount As Decimal, ByVal PettyCashRemark As String, ByVal OtherAmount As Decimal, ByVal OtherRemark As String, ByVal LooseChangeAmount As Decimal, ByVal BeginTime As Date, ByVal EndTime As Date, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date) As Integer
            If (AcPOSCashBankInDID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcPOSCashBankInDID")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(AcPOSCashBankInDID,String)
            End If
            If (DocumentNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DocumentNo")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(DocumentNo,String)
            End If
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(ItemNo,Integer)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(ActionDate,Date)
            If (AcPersonalID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcPersonalID")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(AcPersonalID,String)
            End If
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(BankInAmount,Decimal)
            If (BankInRemark Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(BankInRemark,String)
            End If
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(PettyCashAmount,Decimal)
            If (PettyCashRemark Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(PettyCashRemark,String)
            End If
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(OtherAmount,Decimal)
            If (OtherRemark Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(OtherRemark,String)
            End If
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(LooseChangeAmount,Decimal)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(BeginTime,Date)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(EndTime,Date)
            If (CreateBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CreateBy")
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(CreateBy,String)
            End If
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(CreateDate,Date)
            If (EditBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EditBy")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(EditBy,String)
            End If
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(EditDate,Date)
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
        Public Overloads Overridable Function Update(ByVal AcPOSCashBankInDID As String, ByVal DocumentNo As String, ByVal ItemNo As Integer, ByVal ActionDate As Date, ByVal AcPersonalID As String, ByVal BankInAmount As Decimal, ByVal BankInRemark As String, ByVal PettyCashAmount As Decimal, ByVal PettyCashRemark As String, ByVal OtherAmount As Decimal, ByVal OtherRemark As String, ByVal LooseChangeAmount As Decimal, ByVal BeginTime As Date, ByVal EndTime As Date, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Original_AcPOSCashBankInDID As String, ByVal Original_DocumentNo As String, ByVal Original_ItemNo As Integer, ByVal Original_ActionDate As Date, ByVal Original_AcPersonalID As String, ByVal Original_BankInAmount As Decimal, ByVal Original_BankInRemark As String, ByVal Original_PettyCashAmount As Decimal, ByVal Original_PettyCashRemark As String, ByVal Original_OtherAmount As Decimal, ByVal Original_OtherRemark As String, ByVal Original_LooseChangeAmount As Decimal, ByVal Original_BeginTime As Date, ByVal Original_EndTime As Date, ByVal Original_CreateBy As String, ByVal Original_CreateDate As Date, ByVal Original_EditBy As String, ByVal Original_EditDate As Date) As Integer
            If (AcPOSCashBankInDID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcPOSCashBankInDID")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(AcPOSCashBankInDID,String)
            End If
            If (DocumentNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DocumentNo")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(DocumentNo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(ItemNo,Integer)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(ActionDate,Date)
            If (AcPersonalID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcPersonalID")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(AcPersonalID,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(BankInAmount,Decimal)
            If (BankInRemark Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(BankInRemark,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(PettyCashAmount,Decimal)
            If (PettyCashRemark Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(PettyCashRemark,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(OtherAmount,Decimal)
            If (OtherRemark Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(OtherRemark,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(LooseChangeAmount,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(BeginTime,Date)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(EndTime,Date)
            If (CreateBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CreateBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(CreateBy,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(CreateDate,Date)
            If (EditBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EditBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(EditBy,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(EditDate,Date)
            If (Original_AcPOSCashBankInDID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcPOSCashBankInDID")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_AcPOSCashBankInDID,String)
            End If
            If (Original_DocumentNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DocumentNo")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_DocumentNo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_ItemNo,Integer)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_ActionDate,Date)
            If (Original_AcPersonalID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcPersonalID")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_AcPersonalID,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_BankInAmount,Decimal)
            If (Original_BankInRemark Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_BankInRemark,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_PettyCashAmount,Decimal)
            If (Original_PettyCashRemark Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_PettyCashRemark,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_OtherAmount,Decimal)
            If (Original_OtherRemark Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_OtherRemark,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_LooseChangeAmount,Decimal)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_BeginTime,Date)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_EndTime,Date)
            If (Original_CreateBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CreateBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_CreateBy,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_CreateDate,Date)
            If (Original_EditBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EditBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_EditBy,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_EditDate,Date)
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
        Public Overloads Overridable Function Update(ByVal DocumentNo As String, ByVal ItemNo As Integer, ByVal ActionDate As Date, ByVal AcPersonalID As String, ByVal BankInAmount As Decimal, ByVal BankInRemark As String, ByVal PettyCashAmount As Decimal, ByVal PettyCashRemark As String, ByVal OtherAmount As Decimal, ByVal OtherRemark As String, ByVal LooseChangeAmount As Decimal, ByVal BeginTime As Date, ByVal EndTime As Date, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Original_AcPOSCashBankInDID As String, ByVal Original_DocumentNo As String, ByVal Original_ItemNo As Integer, ByVal Original_ActionDate As Date, ByVal Original_AcPersonalID As String, ByVal Original_BankInAmount As Decimal, ByVal Original_BankInRemark As String, ByVal Original_PettyCashAmount As Decimal, ByVal Original_PettyCashRemark As String, ByVal Original_OtherAmount As Decimal, ByVal Original_OtherRemark As String, ByVal Original_LooseChangeAmount As Decimal, ByVal Original_BeginTime As Date, ByVal Original_EndTime As Date, ByVal Original_CreateBy As String, ByVal Original_CreateDate As Date, ByVal Original_EditBy As String, ByVal Original_EditDate As Date) As Integer
            Return Me.Update(Original_AcPOSCashBankInDID, DocumentNo, ItemNo, ActionDate, AcPersonalID, BankInAmount, BankInRemark, PettyCashAmount, PettyCashRemark, OtherAmount, OtherRemark, LooseChangeAmount, BeginTime, EndTime, CreateBy, CreateDate, EditBy, EditDate, Original_AcPOSCashBankInDID, Original_DocumentNo, Original_ItemNo, Original_ActionDate, Original_AcPersonalID, Original_BankInAmount, Original_BankInRemark, Original_PettyCashAmount, Original_PettyCashRemark, Original_OtherAmount, Original_OtherRemark, Original_LooseChangeAmount, Original_BeginTime, Original_EndTime, Original_CreateBy, Original_CreateDate, Original_EditBy, Original_EditDate)
        End Function
    End Class
    
End Namespace
