Option Strict Off
Option Explicit On

Namespace LookUpDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class AcINCardVoucherPlanRedeemStockAsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "AcINCardVoucherPlanRedeemStockAs"
            tableMapping.ColumnMappings.Add("AcINCardVoucherPlanRedeemStockAsID", "AcINCardVoucherPlanRedeemStockAsID")
            tableMapping.ColumnMappings.Add("AcINCardVoucherPlanMID", "AcINCardVoucherPlanMID")
            tableMapping.ColumnMappings.Add("ItemNo", "ItemNo")
            tableMapping.ColumnMappings.Add("ItemDisplaySeq", "ItemDisplaySeq")
            tableMapping.ColumnMappings.Add("AcCompanyID", "AcCompanyID")
            tableMapping.ColumnMappings.Add("AcStockID", "AcStockID")
            tableMapping.ColumnMappings.Add("AcStockUOMID", "AcStockUOMID")
            tableMapping.ColumnMappings.Add("AcStockCategoryID", "AcStockCategoryID")
            tableMapping.ColumnMappings.Add("AcStockBrandID", "AcStockBrandID")
            tableMapping.ColumnMappings.Add("AcStockGroupID", "AcStockGroupID")
            tableMapping.ColumnMappings.Add("CreateBy", "CreateBy")
            tableMapping.ColumnMappings.Add("CreateDate", "CreateDate")
            tableMapping.ColumnMappings.Add("EditBy", "EditBy")
            tableMapping.ColumnMappings.Add("EditDate", "EditDate")
            tableMapping.ColumnMappings.Add("Stamp", "Stamp")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [AcINCardVoucherPlanRedeemStockAs] WHERE (([AcINCardVoucherPlanRedeem"& _ 
                "StockAsID] = @Original_AcINCardVoucherPlanRedeemStockAsID) AND ([AcINCardVoucher"& _ 
                "PlanMID] = @Original_AcINCardVoucherPlanMID) AND ([ItemNo] = @Original_ItemNo) A"& _ 
                "ND ([ItemDisplaySeq] = @Original_ItemDisplaySeq) AND ([AcCompanyID] = @Original_"& _ 
                "AcCompanyID) AND ([AcStockID] = @Original_AcStockID) AND ([AcStockUOMID] = @Orig"& _ 
                "inal_AcStockUOMID) AND ([AcStockCategoryID] = @Original_AcStockCategoryID) AND ("& _ 
                "[AcStockBrandID] = @Original_AcStockBrandID) AND ([AcStockGroupID] = @Original_A"& _ 
                "cStockGroupID) AND ([CreateBy] = @Original_CreateBy) AND ([CreateDate] = @Origin"& _ 
                "al_CreateDate) AND ([EditBy] = @Original_EditBy) AND ([EditDate] = @Original_Edi"& _ 
                "tDate) AND ([Stamp] = @Original_Stamp))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcINCardVoucherPlanRedeemStockAsID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcINCardVoucherPlanRedeemStockAsID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcINCardVoucherPlanMID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcINCardVoucherPlanMID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemDisplaySeq", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "ItemDisplaySeq", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcCompanyID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcCompanyID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcStockID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcStockID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcStockUOMID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcStockUOMID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcStockCategoryID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcStockCategoryID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcStockBrandID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcStockBrandID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcStockGroupID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcStockGroupID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CreateBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreateBy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CreateDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreateDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EditBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EditBy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EditDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EditDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Stamp", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Stamp", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [AcINCardVoucherPlanRedeemStockAs] ([AcINCardVoucherPlanRedeemStockAs"& _ 
                "ID], [AcINCardVoucherPlanMID], [ItemNo], [ItemDisplaySeq], [AcCompanyID], [AcSto"& _ 
                "ckID], [AcStockUOMID], [AcStockCategoryID], [AcStockBrandID], [AcStockGroupID], "& _ 
                "[CreateBy], [CreateDate], [EditBy], [EditDate], [Stamp]) VALUES (@AcINCardVouche"& _ 
                "rPlanRedeemStockAsID, @AcINCardVoucherPlanMID, @ItemNo, @ItemDisplaySeq, @AcComp"& _ 
                "anyID, @AcStockID, @AcStockUOMID, @AcStockCategoryID, @AcStockBrandID, @AcStockG"& _ 
                "roupID, @CreateBy, @CreateDate, @EditBy, @EditDate, @Stamp);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT AcINCardVoucherPlanRedeem"& _ 
                "StockAsID, AcINCardVoucherPlanMID, ItemNo, ItemDisplaySeq, AcCompanyID, AcStockI"& _ 
                "D, AcStockUOMID, AcStockCategoryID, AcStockBrandID, AcStockGroupID, CreateBy, Cr"& _ 
                "eateDate, EditBy, EditDate, Stamp FROM AcINCardVoucherPlanRedeemStockAs WHERE (Ac"& _ 
                "INCardVoucherPlanRedeemStockAsID = @AcINCardVoucherPlanRedeemStockAsID)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcINCardVoucherPlanRedeemStockAsID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcINCardVoucherPlanRedeemStockAsID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcINCardVoucherPlanMID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcINCardVoucherPlanMID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemDisplaySeq", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "ItemDisplaySeq", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcCompanyID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcCompanyID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcStockID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcStockID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcStockUOMID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcStockUOMID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcStockCategoryID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcStockCategoryID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcStockBrandID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcStockBrandID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcStockGroupID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcStockGroupID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreateBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreateBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreateDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreateDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EditBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EditBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EditDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EditDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Stamp", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Stamp", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [AcINCardVoucherPlanRedeemStockAs] SET [AcINCardVoucherPlanRedeemStockAsID]"& _ 
                " = @AcINCardVoucherPlanRedeemStockAsID, [AcINCardVoucherPlanMID] = @AcINCardVouc"& _ 
                "herPlanMID, [ItemNo] = @ItemNo, [ItemDisplaySeq] = @ItemDisplaySeq, [AcCompanyID"& _ 
                "] = @AcCompanyID, [AcStockID] = @AcStockID, [AcStockUOMID] = @AcStockUOMID, [AcS"& _ 
                "tockCategoryID] = @AcStockCategoryID, [AcStockBrandID] = @AcStockBrandID, [AcSto"& _ 
                "ckGroupID] = @AcStockGroupID, [CreateBy] = @CreateBy, [CreateDate] = @CreateDate"& _ 
                ", [EditBy] = @EditBy, [EditDate] = @EditDate, [Stamp] = @Stamp WHERE (([AcINCardV"& _ 
                "oucherPlanRedeemStockAsID] = @Original_AcINCardVoucherPlanRedeemStockAsID) AND ("& _ 
                "[AcINCardVoucherPlanMID] = @Original_AcINCardVoucherPlanMID) AND ([ItemNo] = @Or"& _ 
                "iginal_ItemNo) AND ([ItemDisplaySeq] = @Original_ItemDisplaySeq) AND ([AcCompany"& _ 
                "ID] = @Original_AcCompanyID) AND ([AcStockID] = @Original_AcStockID) AND ([AcStoc"& _ 
                "kUOMID] = @Original_AcStockUOMID) AND ([AcStockCategoryID] = @Original_AcStockCa"& _ 
                "tegoryID) AND ([AcStockBrandID] = @Original_AcStockBrandID) AND ([AcStockGroupID"& _ 
                "] = @Original_AcStockGroupID) AND ([CreateBy] = @Original_CreateBy) AND ([CreateD"& _ 
                "ate] = @Original_CreateDate) AND ([EditBy] = @Original_EditBy) AND ([EditDate] = "& _ 
                "@Original_EditDate) AND ([Stamp] = @Original_Stamp));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT AcINCardVoucherPlanRedeem"& _ 
                "StockAsID, AcINCardVoucherPlanMID, ItemNo, ItemDisplaySeq, AcCompanyID, AcStockI"& _ 
                "D, AcStockUOMID, AcStockCategoryID, AcStockBrandID, AcStockGroupID, CreateBy, Cr"& _ 
                "eateDate, EditBy, EditDate, Stamp FROM AcINCardVoucherPlanRedeemStockAs WHERE (Ac"& _ 
                "INCardVoucherPlanRedeemStockAsID = @AcINCardVoucherPlanRedeemStockAsID)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcINCardVoucherPlanRedeemStockAsID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcINCardVoucherPlanRedeemStockAsID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcINCardVoucherPlanMID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcINCardVoucherPlanMID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemDisplaySeq", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "ItemDisplaySeq", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcCompanyID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcCompanyID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcStockID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcStockID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcStockUOMID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcStockUOMID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcStockCategoryID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcStockCategoryID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcStockBrandID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcStockBrandID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcStockGroupID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcStockGroupID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreateBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreateBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreateDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreateDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EditBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EditBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EditDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EditDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Stamp", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Stamp", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcINCardVoucherPlanRedeemStockAsID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcINCardVoucherPlanRedeemStockAsID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcINCardVoucherPlanMID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcINCardVoucherPlanMID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemDisplaySeq", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "ItemDisplaySeq", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcCompanyID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcCompanyID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcStockID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcStockID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcStockUOMID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcStockUOMID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcStockCategoryID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcStockCategoryID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcStockBrandID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcStockBrandID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcStockGroupID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcStockGroupID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CreateBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreateBy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CreateDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreateDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EditBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EditBy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EditDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EditDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Stamp", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Stamp", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.FNBConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        AcINCardVoucherPlanRedeemStockAsID, AcINCardVoucherPlanMID, ItemN"& _ 
                "o, ItemDisplaySeq, AcCompanyID, AcStockID, AcStockUOMID, AcStockCategoryID, AcSt"& _ 
                "ockBrandID, AcStockGroupID, CreateBy, CreateDate, EditBy, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         E"& _ 
                "ditDate, Stamp"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            AcINCardVoucherPlanRedeemStockAs"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (AcINCardVoucherPlanMID = @AcINCardVouc"& _ 
                "herPlanMID)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcINCardVoucherPlanMID", Global.System.Data.SqlDbType.NVarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, "AcINCardVoucherPlanMID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As LookUpDataSet.AcINCardVoucherPlanRedeemStockAsDataTable, ByVal AcINCardVoucherPlanMID As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (AcINCardVoucherPlanMID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcINCardVoucherPlanMID")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(AcINCardVoucherPlanMID,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData(ByVal AcINCardVoucherPlanMID As String) As LookUpDataSet.AcINCardVoucherPlanRedeemStockAsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (AcINCardVoucherPlanMID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcINCardVoucherPlanMID")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(AcINCardVoucherPlanMID,String)
            End If
            Dim dataTable As LookUpDataSet.AcINCardVoucherPlanRedeemStockAsDataTable = New LookUpDataSet.AcINCardVoucherPlanRedeemStockAsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As LookUpDataSet.AcINCardVoucherPlanRedeemStockAsDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As LookUpDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "AcINCardVoucherPlanRedeemStockAs")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_AcINCardVoucherPlanRedeemStockAsID As String, ByVal Original_AcINCardVoucherPlanMID As String, ByVal Original_ItemNo As Integer, ByVal Original_ItemDisplaySeq As Decimal, ByVal Original_AcCompanyID As String, ByVal Original_AcStockID As String, ByVal Original_AcStockUOMID As String, ByVal Original_AcStockCategoryID As String, ByVal Original_AcStockBrandID As String, ByVal Original_AcStockGroupID As String, ByVal Original_CreateBy As String, ByVal Original_CreateDate As Date, ByVal Original_EditBy As String, ByVal Original_EditDate As Date, ByVal Original_Stamp As Integer) As Integer
            If (Original_AcINCardVoucherPlanRedeemStockAsID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcINCardVoucherPlanRedeemStockAsID")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_AcINCardVoucherPlanRedeemStockAsID,String)
            End If
            If (Original_AcINCardVoucherPlanMID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcINCardVoucherPlanMID")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_AcINCardVoucherPlanMID,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_ItemNo,Integer)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_ItemDisplaySeq,Decimal)
            If (Original_AcCompanyID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcCompanyID")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_AcCompanyID,String)
            End If
            If (Original_AcStockID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcStockID")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_AcStockID,String)
            End If
            If (Original_AcStockUOMID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcStockUOMID")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_AcStockUOMID,String)
            End If
            If (Original_AcStockCategoryID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcStockCategoryID")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_AcStockCategoryID,String)
            End If
            If (Original_AcStockBrandID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcStockBrandID")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_AcStockBrandID,String)
            End If
            If (Original_AcStockGroupID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcStockGroupID")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_AcStockGroupID,String)
            End If
            If (Original_CreateBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CreateBy")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_CreateBy,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_CreateDate,Date)
            If (Original_EditBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EditBy")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_EditBy,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_EditDate,Date)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Stamp,Integer)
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal AcINCardVoucherPlanRedeemStockAsID As String, ByVal AcINCardVoucherPlanMID As String, ByVal ItemNo As Integer, ByVal ItemDisplaySeq As Decimal, ByVal AcCompanyID As String, ByVal AcStockID As String, ByVal AcStockUOMID As String, ByVal AcStockCategoryID As String, ByVal AcStockBrandID As String, ByVal AcStockGroupID As String, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer) As Integer
            If (AcINCardVoucherPlanRedeemStockAsID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcINCardVoucherPlanRedeemStockAsID")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(AcINCardVoucherPlanRedeemStockAsID,String)
            End If
            If (AcINCardVoucherPlanMID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcINCardVoucherPlanMID")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(AcINCardVoucherPlanMID,String)
            End If
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(ItemNo,Integer)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(ItemDisplaySeq,Decimal)
            If (AcCompanyID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcCompanyID")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(AcCompanyID,String)
            End If
            If (AcStockID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcStockID")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(AcStockID,String)
            End If
            If (AcStockUOMID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcStockUOMID")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(AcStockUOMID,String)
            End If
            If (AcStockCategoryID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcStockCategoryID")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(AcStockCategoryID,String)
            End If
            If (AcStockBrandID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcStockBrandID")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(AcStockBrandID,String)
            End If
            If (AcStockGroupID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcStockGroupID")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(AcStockGroupID,String)
            End If
            If (CreateBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CreateBy")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(CreateBy,String)
            End If
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(CreateDate,Date)
            If (EditBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EditBy")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(EditBy,String)
            End If
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(EditDate,Date)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(Stamp,Integer)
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal AcINCardVoucherPlanRedeemStockAsID As String, ByVal AcINCardVoucherPlanMID As String, ByVal ItemNo As Integer, ByVal ItemDisplaySeq As Decimal, ByVal AcCompanyID As String, ByVal AcStockID As String, ByVal AcStockUOMID As String, ByVal AcStockCategoryID As String, ByVal AcStockBrandID As String, ByVal AcStockGroupID As String, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer, ByVal Original_AcINCardVoucherPlanRedeemStockAsID As String, ByVal Original_AcINCardVoucherPlanMID As String, ByVal Original_ItemNo As Integer, ByVal Original_ItemDisplaySeq As Decimal, ByVal Original_AcCompanyID As String, ByVal Original_AcStockID As String, ByVal Original_AcStockUOMID As String, ByVal Original_AcStockCategoryID As String, ByVal Original_AcStockBrandID As String, ByVal Original_AcStockGroupID As String, ByVal Original_CreateBy As String, ByVal Original_CreateDate As Date, ByVal Original_EditBy As String, ByVal Original_EditDate As Date, ByVal Original_Stamp As Integer) As Integer
            If (AcINCardVoucherPlanRedeemStockAsID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcINCardVoucherPlanRedeemStockAsID")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(AcINCardVoucherPlanRedeemStockAsID,String)
            End If
            If (AcINCardVoucherPlanMID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcINCardVoucherPlanMID")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(AcINCardVoucherPlanMID,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(ItemNo,Integer)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(ItemDisplaySeq,Decimal)
            If (AcCompanyID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcCompanyID")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(AcCompanyID,String)
            End If
            If (AcStockID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcStockID")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(AcStockID,String)
            End If
            If (AcStockUOMID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcStockUOMID")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(AcStockUOMID,String)
            End If
            If (AcStockCategoryID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcStockCategoryID")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(AcStockCategoryID,String)
            End If
            If (AcStockBrandID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcStockBrandID")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(AcStockBrandID,String)
            End If
            If (AcStockGroupID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcStockGroupID")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(AcStockGroupID,String)
            End If
            If (CreateBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CreateBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(CreateBy,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(CreateDate,Date)
            If (EditBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EditBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(EditBy,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(EditDate,Date)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Stamp,Integer)
            If (Original_AcINCardVoucherPlanRedeemStockAsID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcINCardVoucherPlanRedeemStockAsID")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_AcINCardVoucherPlanRedeemStockAsID,String)
            End If
            If (Original_AcINCardVoucherPlanMID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcINCardVoucherPlanMID")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_AcINCardVoucherPlanMID,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_ItemNo,Integer)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_ItemDisplaySeq,Decimal)
            If (Original_AcCompanyID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcCompanyID")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_AcCompanyID,String)
            End If
            If (Original_AcStockID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcStockID")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_AcStockID,String)
            End If
            If (Original_AcStockUOMID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcStockUOMID")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_AcStockUOMID,String)
            End If
            If (Original_AcStockCategoryID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcStockCategoryID")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_AcStockCategoryID,String)
            End If
            If (Original_AcStockBrandID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcStockBrandID")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_AcStockBrandID,String)
            End If
            If (Original_AcStockGroupID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcStockGroupID")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_AcStockGroupID,String)
            End If
            If (Original_CreateBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CreateBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_CreateBy,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_CreateDate,Date)
            If (Original_EditBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EditBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_EditBy,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_EditDate,Date)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_Stamp,Integer)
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal AcINCardVoucherPlanMID As String, ByVal ItemNo As Integer, ByVal ItemDisplaySeq As Decimal, ByVal AcCompanyID As String, ByVal AcStockID As String, ByVal AcStockUOMID As String, ByVal AcStockCategoryID As String, ByVal AcStockBrandID As String, ByVal AcStockGroupID As String, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer, ByVal Original_AcINCardVoucherPlanRedeemStockAsID As String, ByVal Original_AcINCardVoucherPlanMID As String, ByVal Original_ItemNo As Integer, ByVal Original_ItemDisplaySeq As Decimal, ByVal Original_AcCompanyID As String, ByVal Original_AcStockID As String, ByVal Original_AcStockUOMID As String, ByVal Original_AcStockCategoryID As String, ByVal Original_AcStockBrandID As String, ByVal Original_AcStockGroupID As String, ByVal Original_CreateBy As String, ByVal Original_CreateDate As Date, ByVal Original_EditBy As String, ByVal Original_EditDate As Date, ByVal Original_Stamp As Integer) As Integer
            Return Me.Update(Original_AcINCardVoucherPlanRedeemStockAsID, AcINCardVoucherPlanMID, ItemNo, ItemDisplaySeq, AcCompanyID, AcStockID, AcStockUOMID, AcStockCategoryID, AcStockBrandID, AcStockGroupID, CreateBy, CreateDate, EditBy, EditDate, Stamp, Original_AcINCardVoucherPlanRedeemStockAsID, Original_AcINCardVoucherPlanMID, Original_ItemNo, Original_ItemDisplaySeq, Original_AcCompanyID, Original_AcStockID, Original_AcStockUOMID, Original_AcStockCategoryID, Original_AcStockBrandID, Original_AcStockGroupID, Original_CreateBy, Original_CreateDate, Original_EditBy, Original_EditDate, Original_Stamp)
        End Function
    End Class
    
End Namespace
