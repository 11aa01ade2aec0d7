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
    Public Class AcSPPStoreTableAdapter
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
            tableMapping.DataSetTable = "AcSPPStore"
            tableMapping.ColumnMappings.Add("AcSPPStoreID", "AcSPPStoreID")
            tableMapping.ColumnMappings.Add("AcSPPStoreDesc", "AcSPPStoreDesc")
            tableMapping.ColumnMappings.Add("AcCompanyID", "AcCompanyID")
            tableMapping.ColumnMappings.Add("IsActive", "IsActive")
            tableMapping.ColumnMappings.Add("SPPTenantID", "SPPTenantID")
            tableMapping.ColumnMappings.Add("SPPAPIClientID", "SPPAPIClientID")
            tableMapping.ColumnMappings.Add("SPPAPIClientSecret", "SPPAPIClientSecret")
            tableMapping.ColumnMappings.Add("SPPAPIBaseUrl", "SPPAPIBaseUrl")
            tableMapping.ColumnMappings.Add("SPPAPIVersion", "SPPAPIVersion")
            tableMapping.ColumnMappings.Add("SPPGetTokenEndPoint", "SPPGetTokenEndPoint")
            tableMapping.ColumnMappings.Add("SPPRefreshTokenEndPoint", "SPPRefreshTokenEndPoint")
            tableMapping.ColumnMappings.Add("SPPGetUsersEndPoint", "SPPGetUsersEndPoint")
            tableMapping.ColumnMappings.Add("SPPRHBDuitNowQRImageEndPoint", "SPPRHBDuitNowQRImageEndPoint")
            tableMapping.ColumnMappings.Add("SPPRHBDuitNowQRTransactionInquiryEndPoint", "SPPRHBDuitNowQRTransactionInquiryEndPoint")
            tableMapping.ColumnMappings.Add("CreateBy", "CreateBy")
            tableMapping.ColumnMappings.Add("CreateDate", "CreateDate")
            tableMapping.ColumnMappings.Add("EditBy", "EditBy")
            tableMapping.ColumnMappings.Add("EditDate", "EditDate")
            tableMapping.ColumnMappings.Add("Stamp", "Stamp")
            tableMapping.ColumnMappings.Add("SPPGetRHBReflexTokenEndPoint", "SPPGetRHBReflexTokenEndPoint")
            tableMapping.ColumnMappings.Add("SPPGetActiveRHBUsersEndPoint", "SPPGetActiveRHBUsersEndPoint")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [AcSPPStore] WHERE (([AcSPPStoreID] = @Original_AcSPPStoreID) AND (["& _ 
                "AcSPPStoreDesc] = @Original_AcSPPStoreDesc) AND ([AcCompanyID] = @Original_AcCom"& _ 
                "panyID) AND ([IsActive] = @Original_IsActive) AND ([SPPTenantID] = @Original_SPP"& _ 
                "TenantID) AND ([SPPAPIClientID] = @Original_SPPAPIClientID) AND ([SPPAPIBaseUrl] "& _ 
                "= @Original_SPPAPIBaseUrl) AND ([SPPAPIVersion] = @Original_SPPAPIVersion) AND (["& _ 
                "SPPGetTokenEndPoint] = @Original_SPPGetTokenEndPoint) AND ([SPPRefreshTokenEndPoi"& _ 
                "nt] = @Original_SPPRefreshTokenEndPoint) AND ([SPPGetUsersEndPoint] = @Original_S"& _ 
                "PPGetUsersEndPoint) AND ([SPPRHBDuitNowQRImageEndPoint] = @Original_SPPRHBDuitNow"& _ 
                "QRImageEndPoint) AND ([SPPRHBDuitNowQRTransactionInquiryEndPoint] = @Original_SPP"& _ 
                "RHBDuitNowQRTransactionInquiryEndPoint) AND ([CreateBy] = @Original_CreateBy) AND"& _ 
                " ([CreateDate] = @Original_CreateDate) AND ([EditBy] = @Original_EditBy) AND (["& _ 
                "EditDate] = @Original_EditDate) AND ([Stamp] = @Original_Stamp) AND ([SPPGetRHBRe"& _ 
                "flexTokenEndPoint] = @Original_SPPGetRHBReflexTokenEndPoint) AND ([SPPGetActiveRH"& _ 
                "BUsersEndPoint] = @Original_SPPGetActiveRHBUsersEndPoint))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcSPPStoreID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcSPPStoreID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcSPPStoreDesc", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcSPPStoreDesc", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcCompanyID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcCompanyID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IsActive", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsActive", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SPPTenantID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPPTenantID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SPPAPIClientID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPPAPIClientID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SPPAPIBaseUrl", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPPAPIBaseUrl", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SPPAPIVersion", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPPAPIVersion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SPPGetTokenEndPoint", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPPGetTokenEndPoint", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SPPRefreshTokenEndPoint", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPPRefreshTokenEndPoint", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SPPGetUsersEndPoint", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPPGetUsersEndPoint", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SPPRHBDuitNowQRImageEndPoint", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPPRHBDuitNowQRImageEndPoint", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SPPRHBDuitNowQRTransactionInquiryEndPoint", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPPRHBDuitNowQRTransactionInquiryEndPoint", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CreateBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreateBy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CreateDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreateDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EditBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EditBy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EditDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EditDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Stamp", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Stamp", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SPPGetRHBReflexTokenEndPoint", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPPGetRHBReflexTokenEndPoint", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SPPGetActiveRHBUsersEndPoint", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPPGetActiveRHBUsersEndPoint", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [AcSPPStore] ([AcSPPStoreID], [AcSPPStoreDesc], [AcCompanyID], [IsAct"& _ 
                "ive], [SPPTenantID], [SPPAPIClientID], [SPPAPIClientSecret], [SPPAPIBaseUrl], [S"& _ 
                "PPAPIVersion], [SPPGetTokenEndPoint], [SPPRefreshTokenEndPoint], [SPPGetUsersEndP"& _ 
                "oint], [SPPRHBDuitNowQRImageEndPoint], [SPPRHBDuitNowQRTransactionInquiryEndPoint"& _ 
                "], [CreateBy], [CreateDate], [EditBy], [EditDate], [Stamp], [SPPGetRHBReflexToken"& _ 
                "EndPoint], [SPPGetActiveRHBUsersEndPoint]) VALUES (@AcSPPStoreID, @AcSPPStoreDes"& _ 
                "c, @AcCompanyID, @IsActive, @SPPTenantID, @SPPAPIClientID, @SPPAPIClientSecret, "& _ 
                "@SPPAPIBaseUrl, @SPPAPIVersion, @SPPGetTokenEndPoint, @SPPRefreshTokenEndPoint, @"& _ 
                "SPPGetUsersEndPoint, @SPPRHBDuitNowQRImageEndPoint, @SPPRHBDuitNowQRTransactionIn"& _ 
                "quiryEndPoint, @CreateBy, @CreateDate, @EditBy, @EditDate, @Stamp, @SPPGetRHBRefl"& _ 
                "exTokenEndPoint, @SPPGetActiveRHBUsersEndPoint);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT AcSPPStoreID, AcSPPStoreDesc, AcCompanyID, IsAc"& _ 
                "tive, SPPTenantID, SPPAPIClientID, SPPAPIClientSecret, SPPAPIBaseUrl, SPPAPIVers"& _ 
                "ion, SPPGetTokenEndPoint, SPPRefreshTokenEndPoint, SPPGetUsersEndPoint, SPPRHBDui"& _ 
                "tNowQRImageEndPoint, SPPRHBDuitNowQRTransactionInquiryEndPoint, CreateBy, CreateD"& _ 
                "ate, EditBy, EditDate, Stamp, SPPGetRHBReflexTokenEndPoint, SPPGetActiveRHBUsersE"& _ 
                "ndPoint FROM AcSPPStore WHERE (AcSPPStoreID = @AcSPPStoreID)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcSPPStoreID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcSPPStoreID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcSPPStoreDesc", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcSPPStoreDesc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcCompanyID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcCompanyID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsActive", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsActive", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SPPTenantID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPPTenantID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SPPAPIClientID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPPAPIClientID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SPPAPIClientSecret", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPPAPIClientSecret", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SPPAPIBaseUrl", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPPAPIBaseUrl", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SPPAPIVersion", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPPAPIVersion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SPPGetTokenEndPoint", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPPGetTokenEndPoint", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SPPRefreshTokenEndPoint", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPPRefreshTokenEndPoint", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SPPGetUsersEndPoint", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPPGetUsersEndPoint", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SPPRHBDuitNowQRImageEndPoint", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPPRHBDuitNowQRImageEndPoint", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SPPRHBDuitNowQRTransactionInquiryEndPoint", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPPRHBDuitNowQRTransactionInquiryEndPoint", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreateBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreateBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreateDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreateDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EditBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EditBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EditDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EditDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Stamp", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Stamp", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SPPGetRHBReflexTokenEndPoint", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPPGetRHBReflexTokenEndPoint", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SPPGetActiveRHBUsersEndPoint", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPPGetActiveRHBUsersEndPoint", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [AcSPPStore] SET [AcSPPStoreID] = @AcSPPStoreID, [AcSPPStoreDesc] = @AcSPP"& _ 
                "StoreDesc, [AcCompanyID] = @AcCompanyID, [IsActive] = @IsActive, [SPPTenantID] = "& _ 
                "@SPPTenantID, [SPPAPIClientID] = @SPPAPIClientID, [SPPAPIClientSecret] = @SPPAPIC"& _ 
                "lientSecret, [SPPAPIBaseUrl] = @SPPAPIBaseUrl, [SPPAPIVersion] = @SPPAPIVersion, "& _ 
                "[SPPGetTokenEndPoint] = @SPPGetTokenEndPoint, [SPPRefreshTokenEndPoint] = @SPPRef"& _ 
                "reshTokenEndPoint, [SPPGetUsersEndPoint] = @SPPGetUsersEndPoint, [SPPRHBDuitNowQR"& _ 
                "ImageEndPoint] = @SPPRHBDuitNowQRImageEndPoint, [SPPRHBDuitNowQRTransactionInquir"& _ 
                "yEndPoint] = @SPPRHBDuitNowQRTransactionInquiryEndPoint, [CreateBy] = @CreateBy, "& _ 
                "[CreateDate] = @CreateDate, [EditBy] = @EditBy, [EditDate] = @EditDate, [Stamp] ="& _ 
                " @Stamp, [SPPGetRHBReflexTokenEndPoint] = @SPPGetRHBReflexTokenEndPoint, [SPPGetA"& _ 
                "ctiveRHBUsersEndPoint] = @SPPGetActiveRHBUsersEndPoint WHERE (([AcSPPStoreID] = @"& _ 
                "Original_AcSPPStoreID) AND ([AcSPPStoreDesc] = @Original_AcSPPStoreDesc) AND ([Ac"& _ 
                "CompanyID] = @Original_AcCompanyID) AND ([IsActive] = @Original_IsActive) AND (["& _ 
                "SPPTenantID] = @Original_SPPTenantID) AND ([SPPAPIClientID] = @Original_SPPAPICli"& _ 
                "entID) AND ([SPPAPIBaseUrl] = @Original_SPPAPIBaseUrl) AND ([SPPAPIVersion] = @Or"& _ 
                "iginal_SPPAPIVersion) AND ([SPPGetTokenEndPoint] = @Original_SPPGetTokenEndPoint)"& _ 
                " AND ([SPPRefreshTokenEndPoint] = @Original_SPPRefreshTokenEndPoint) AND ([SPPGet"& _ 
                "UsersEndPoint] = @Original_SPPGetUsersEndPoint) AND ([SPPRHBDuitNowQRImageEndPoin"& _ 
                "t] = @Original_SPPRHBDuitNowQRImageEndPoint) AND ([SPPRHBDuitNowQRTransactionInqu"& _ 
                "iryEndPoint] = @Original_SPPRHBDuitNowQRTransactionInquiryEndPoint) AND ([CreateB"& _ 
                "y] = @Original_CreateBy) AND ([CreateDate] = @Original_CreateDate) AND ([EditBy] "& _ 
                "= @Original_EditBy) AND ([EditDate] = @Original_EditDate) AND ([Stamp] = @Origina"& _ 
                "l_Stamp) AND ([SPPGetRHBReflexTokenEndPoint] = @Original_SPPGetRHBReflexTokenEndP"& _ 
                "oint) AND ([SPPGetActiveRHBUsersEndPoint] = @Original_SPPGetActiveRHBUsersEndPoin"& _ 
                "t));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT AcSPPStoreID, AcSPPStoreDesc, AcCompanyID, IsActive, SPP"& _ 
                "TenantID, SPPAPIClientID, SPPAPIClientSecret, SPPAPIBaseUrl, SPPAPIVersion, SPPGe"& _ 
                "tTokenEndPoint, SPPRefreshTokenEndPoint, SPPGetUsersEndPoint, SPPRHBDuitNowQRImag"& _ 
                "eEndPoint, SPPRHBDuitNowQRTransactionInquiryEndPoint, CreateBy, CreateDate, EditB"& _ 
                "y, EditDate, Stamp, SPPGetRHBReflexTokenEndPoint, SPPGetActiveRHBUsersEndPoint FR"& _ 
                "OM AcSPPStore WHERE (AcSPPStoreID = @AcSPPStoreID)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcSPPStoreID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcSPPStoreID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcSPPStoreDesc", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcSPPStoreDesc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcCompanyID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcCompanyID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsActive", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsActive", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SPPTenantID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPPTenantID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SPPAPIClientID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPPAPIClientID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SPPAPIClientSecret", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPPAPIClientSecret", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SPPAPIBaseUrl", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPPAPIBaseUrl", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SPPAPIVersion", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPPAPIVersion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SPPGetTokenEndPoint", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPPGetTokenEndPoint", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SPPRefreshTokenEndPoint", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPPRefreshTokenEndPoint", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SPPGetUsersEndPoint", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPPGetUsersEndPoint", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SPPRHBDuitNowQRImageEndPoint", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPPRHBDuitNowQRImageEndPoint", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SPPRHBDuitNowQRTransactionInquiryEndPoint", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPPRHBDuitNowQRTransactionInquiryEndPoint", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreateBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreateBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreateDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreateDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EditBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EditBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EditDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EditDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Stamp", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Stamp", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SPPGetRHBReflexTokenEndPoint", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPPGetRHBReflexTokenEndPoint", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SPPGetActiveRHBUsersEndPoint", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPPGetActiveRHBUsersEndPoint", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcSPPStoreID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcSPPStoreID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcSPPStoreDesc", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcSPPStoreDesc", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcCompanyID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcCompanyID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IsActive", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsActive", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SPPTenantID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPPTenantID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SPPAPIClientID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPPAPIClientID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SPPAPIBaseUrl", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPPAPIBaseUrl", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SPPAPIVersion", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPPAPIVersion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SPPGetTokenEndPoint", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPPGetTokenEndPoint", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SPPRefreshTokenEndPoint", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPPRefreshTokenEndPoint", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SPPGetUsersEndPoint", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPPGetUsersEndPoint", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SPPRHBDuitNowQRImageEndPoint", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPPRHBDuitNowQRImageEndPoint", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SPPRHBDuitNowQRTransactionInquiryEndPoint", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPPRHBDuitNowQRTransactionInquiryEndPoint", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CreateBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreateBy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CreateDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreateDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EditBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EditBy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EditDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EditDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Stamp", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Stamp", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SPPGetRHBReflexTokenEndPoint", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPPGetRHBReflexTokenEndPoint", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SPPGetActiveRHBUsersEndPoint", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SPPGetActiveRHBUsersEndPoint", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        AcSPPStore.*"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            AcSPPStore"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As FNBDataSet.AcSPPStoreDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As FNBDataSet.AcSPPStoreDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As FNBDataSet.AcSPPStoreDataTable = New FNBDataSet.AcSPPStoreDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As FNBDataSet.AcSPPStoreDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As FNBDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "AcSPPStore")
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
        Public Overloads Overridable Function Delete(ByVal Original_AcSPPStoreID As String, ByVal Original_AcSPPStoreDesc As String, ByVal Original_AcCompanyID As String, ByVal Original_IsActive As String, ByVal Original_SPPTenantID As String, ByVal Original_SPPAPIClientID As String, ByVal Original_SPPAPIBaseUrl As String, ByVal Original_SPPAPIVersion As String, ByVal Original_SPPGetTokenEndPoint As String, ByVal Original_SPPRefreshTokenEndPoint As String, ByVal Original_SPPGetUsersEndPoint As String, ByVal Original_SPPRHBDuitNowQRImageEndPoint As String, ByVal Original_SPPRHBDuitNowQRTransactionInquiryEndPoint As String, ByVal Original_CreateBy As String, ByVal Original_CreateDate As Date, ByVal Original_EditBy As String, ByVal Original_EditDate As Date, ByVal Original_Stamp As Integer, ByVal Original_SPPGetRHBReflexTokenEndPoint As String, ByVal Original_SPPGetActiveRHBUsersEndPoint As String) As Integer
            If (Original_AcSPPStoreID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcSPPStoreID")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_AcSPPStoreID,String)
            End If
            If (Original_AcSPPStoreDesc Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcSPPStoreDesc")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_AcSPPStoreDesc,String)
            End If
            If (Original_AcCompanyID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcCompanyID")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_AcCompanyID,String)
            End If
            If (Original_IsActive Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IsActive")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_IsActive,String)
            End If
            If (Original_SPPTenantID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SPPTenantID")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_SPPTenantID,String)
            End If
            If (Original_SPPAPIClientID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SPPAPIClientID")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_SPPAPIClientID,String)
            End If
            If (Original_SPPAPIBaseUrl Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SPPAPIBaseUrl")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_SPPAPIBaseUrl,String)
            End If
            If (Original_SPPAPIVersion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SPPAPIVersion")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_SPPAPIVersion,String)
            End If
            If (Original_SPPGetTokenEndPoint Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SPPGetTokenEndPoint")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_SPPGetTokenEndPoint,String)
            End If
            If (Original_SPPRefreshTokenEndPoint Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SPPRefreshTokenEndPoint")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_SPPRefreshTokenEndPoint,String)
            End If
            If (Original_SPPGetUsersEndPoint Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SPPGetUsersEndPoint")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_SPPGetUsersEndPoint,String)
            End If
            If (Original_SPPRHBDuitNowQRImageEndPoint Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SPPRHBDuitNowQRImageEndPoint")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_SPPRHBDuitNowQRImageEndPoint,String)
            End If
            If (Original_SPPRHBDuitNowQRTransactionInquiryEndPoint Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SPPRHBDuitNowQRTransactionInquiryEndPoint")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_SPPRHBDuitNowQRTransactionInquiryEndPoint,String)
            End If
            If (Original_CreateBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CreateBy")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_CreateBy,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_CreateDate,Date)
            If (Original_EditBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EditBy")
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_EditBy,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_EditDate,Date)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Stamp,Integer)
            If (Original_SPPGetRHBReflexTokenEndPoint Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SPPGetRHBReflexTokenEndPoint")
            Else
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_SPPGetRHBReflexTokenEndPoint,String)
            End If
            If (Original_SPPGetActiveRHBUsersEndPoint Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SPPGetActiveRHBUsersEndPoint")
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_SPPGetActiveRHBUsersEndPoint,String)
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal AcSPPStoreID As String, ByVal AcSPPStoreDesc As String, ByVal AcCompanyID As String, ByVal IsActive As String, ByVal SPPTenantID As String, ByVal SPPAPIClientID As String, ByVal SPPAPIClientSecret As String, ByVal SPPAPIBaseUrl As String, ByVal SPPAPIVersion As String, ByVal SPPGetTokenEndPoint As String, ByVal SPPRefreshTokenEndPoint As String, ByVal SPPGetUsersEndPoint As String, ByVal SPPRHBDuitNowQRImageEndPoint As String, ByVal SPPRHBDuitNowQRTransactionInquiryEndPoint As String, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer, ByVal SPPGetRHBReflexTokenEndPoint As String, ByVal SPPGetActiveRHBUsersEndPoint As String) As Integer
            If (AcSPPStoreID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcSPPStoreID")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(AcSPPStoreID,String)
            End If
            If (AcSPPStoreDesc Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcSPPStoreDesc")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(AcSPPStoreDesc,String)
            End If
            If (AcCompanyID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcCompanyID")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(AcCompanyID,String)
            End If
            If (IsActive Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IsActive")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(IsActive,String)
            End If
            If (SPPTenantID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SPPTenantID")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(SPPTenantID,String)
            End If
            If (SPPAPIClientID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SPPAPIClientID")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(SPPAPIClientID,String)
            End If
            If (SPPAPIClientSecret Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SPPAPIClientSecret")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(SPPAPIClientSecret,String)
            End If
            If (SPPAPIBaseUrl Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SPPAPIBaseUrl")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(SPPAPIBaseUrl,String)
            End If
            If (SPPAPIVersion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SPPAPIVersion")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(SPPAPIVersion,String)
            End If
            If (SPPGetTokenEndPoint Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SPPGetTokenEndPoint")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(SPPGetTokenEndPoint,String)
            End If
            If (SPPRefreshTokenEndPoint Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SPPRefreshTokenEndPoint")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(SPPRefreshTokenEndPoint,String)
            End If
            If (SPPGetUsersEndPoint Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SPPGetUsersEndPoint")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(SPPGetUsersEndPoint,String)
            End If
            If (SPPRHBDuitNowQRImageEndPoint Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SPPRHBDuitNowQRImageEndPoint")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(SPPRHBDuitNowQRImageEndPoint,String)
            End If
            If (SPPRHBDuitNowQRTransactionInquiryEndPoint Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SPPRHBDuitNowQRTransactionInquiryEndPoint")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(SPPRHBDuitNowQRTransactionInquiryEndPoint,String)
            End If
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
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(Stamp,Integer)
            If (SPPGetRHBReflexTokenEndPoint Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SPPGetRHBReflexTokenEndPoint")
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(SPPGetRHBReflexTokenEndPoint,String)
            End If
            If (SPPGetActiveRHBUsersEndPoint Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SPPGetActiveRHBUsersEndPoint")
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(SPPGetActiveRHBUsersEndPoint,String)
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal AcSPPStoreID As String, ByVal AcSPPStoreDesc As String, ByVal AcCompanyID As String, ByVal IsActive As String, ByVal SPPTenantID As String, ByVal SPPAPIClientID As String, ByVal SPPAPIClientSecret As String, ByVal SPPAPIBaseUrl As String, ByVal SPPAPIVersion As String, ByVal SPPGetTokenEndPoint As String, ByVal SPPRefreshTokenEndPoint As String, ByVal SPPGetUsersEndPoint As String, ByVal SPPRHBDuitNowQRImageEndPoint As String, ByVal SPPRHBDuitNowQRTransactionInquiryEndPoint As String, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer, ByVal SPPGetRHBReflexTokenEndPoint As String, ByVal SPPGetActiveRHBUsersEndPoint As String, ByVal Original_AcSPPStoreID As String, ByVal Original_AcSPPStoreDesc As String, ByVal Original_AcCompanyID As String, ByVal Original_IsActive As String, ByVal Original_SPPTenantID As String, ByVal Original_SPPAPIClientID As String, ByVal Original_SPPAPIBaseUrl As String, ByVal Original_SPPAPIVersion As String, ByVal Original_SPPGetTokenEndPoint As String, ByVal Original_SPPRefreshTokenEndPoint As String, ByVal Original_SPPGetUsersEndPoint As String, ByVal Original_SPPRHBDuitNowQRImageEndPoint As String, ByVal Original_SPPRHBDuitNowQRTransactionInquiryEndPoint As String, ByVal Original_CreateBy As String, ByVal Original_CreateDate As Date, ByVal Original_EditBy As String, ByVal Original_EditDate As Date, ByVal Original_Stamp As Integer, ByVal Original_SPPGetRHBReflexTokenEndPoint As String, ByVal Original_SPPGetActiveRHBUsersEndPoint As String) As Integer
            If (AcSPPStoreID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcSPPStoreID")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(AcSPPStoreID,String)
            End If
            If (AcSPPStoreDesc Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcSPPStoreDesc")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(AcSPPStoreDesc,String)
            End If
            If (AcCompanyID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcCompanyID")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(AcCompanyID,String)
            End If
            If (IsActive Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IsActive")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(IsActive,String)
            End If
            If (SPPTenantID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SPPTenantID")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(SPPTenantID,String)
            End If
            If (SPPAPIClientID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SPPAPIClientID")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(SPPAPIClientID,String)
            End If
            If (SPPAPIClientSecret Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SPPAPIClientSecret")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(SPPAPIClientSecret,String)
            End If
            If (SPPAPIBaseUrl Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SPPAPIBaseUrl")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(SPPAPIBaseUrl,String)
            End If
            If (SPPAPIVersion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SPPAPIVersion")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(SPPAPIVersion,String)
            End If
            If (SPPGetTokenEndPoint Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SPPGetTokenEndPoint")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(SPPGetTokenEndPoint,String)
            End If
            If (SPPRefreshTokenEndPoint Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SPPRefreshTokenEndPoint")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(SPPRefreshTokenEndPoint,String)
            End If
            If (SPPGetUsersEndPoint Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SPPGetUsersEndPoint")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(SPPGetUsersEndPoint,String)
            End If
            If (SPPRHBDuitNowQRImageEndPoint Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SPPRHBDuitNowQRImageEndPoint")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(SPPRHBDuitNowQRImageEndPoint,String)
            End If
            If (SPPRHBDuitNowQRTransactionInquiryEndPoint Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SPPRHBDuitNowQRTransactionInquiryEndPoint")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(SPPRHBDuitNowQRTransactionInquiryEndPoint,String)
            End If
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
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Stamp,Integer)
            If (SPPGetRHBReflexTokenEndPoint Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SPPGetRHBReflexTokenEndPoint")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(SPPGetRHBReflexTokenEndPoint,String)
            End If
            If (SPPGetActiveRHBUsersEndPoint Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SPPGetActiveRHBUsersEndPoint")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(SPPGetActiveRHBUsersEndPoint,String)
            End If
            If (Original_AcSPPStoreID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcSPPStoreID")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_AcSPPStoreID,String)
            End If
            If (Original_AcSPPStoreDesc Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcSPPStoreDesc")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_AcSPPStoreDesc,String)
            End If
            If (Original_AcCompanyID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcCompanyID")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_AcCompanyID,String)
            End If
            If (Original_IsActive Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IsActive")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_IsActive,String)
            End If
            If (Original_SPPTenantID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SPPTenantID")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_SPPTenantID,String)
            End If
            If (Original_SPPAPIClientID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SPPAPIClientID")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_SPPAPIClientID,String)
            End If
            If (Original_SPPAPIBaseUrl Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SPPAPIBaseUrl")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_SPPAPIBaseUrl,String)
            End If
            If (Original_SPPAPIVersion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SPPAPIVersion")
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_SPPAPIVersion,String)
            End If
            If (Original_SPPGetTokenEndPoint Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SPPGetTokenEndPoint")
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_SPPGetTokenEndPoint,String)
            End If
            If (Original_SPPRefreshTokenEndPoint Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SPPRefreshTokenEndPoint")
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_SPPRefreshTokenEndPoint,String)
            End If
            If (Original_SPPGetUsersEndPoint Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SPPGetUsersEndPoint")
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_SPPGetUsersEndPoint,String)
            End If
            If (Original_SPPRHBDuitNowQRImageEndPoint Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SPPRHBDuitNowQRImageEndPoint")
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_SPPRHBDuitNowQRImageEndPoint,String)
            End If
            If (Original_SPPRHBDuitNowQRTransactionInquiryEndPoint Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SPPRHBDuitNowQRTransactionInquiryEndPoint")
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_SPPRHBDuitNowQRTransactionInquiryEndPoint,String)
            End If
            If (Original_CreateBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CreateBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_CreateBy,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_CreateDate,Date)
            If (Original_EditBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EditBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_EditBy,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_EditDate,Date)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_Stamp,Integer)
            If (Original_SPPGetRHBReflexTokenEndPoint Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SPPGetRHBReflexTokenEndPoint")
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_SPPGetRHBReflexTokenEndPoint,String)
            End If
            If (Original_SPPGetActiveRHBUsersEndPoint Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SPPGetActiveRHBUsersEndPoint")
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_SPPGetActiveRHBUsersEndPoint,String)
            End If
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
        Public Overloads Overridable Function Update(ByVal AcSPPStoreDesc As String, ByVal AcCompanyID As String, ByVal IsActive As String, ByVal SPPTenantID As String, ByVal SPPAPIClientID As String, ByVal SPPAPIClientSecret As String, ByVal SPPAPIBaseUrl As String, ByVal SPPAPIVersion As String, ByVal SPPGetTokenEndPoint As String, ByVal SPPRefreshTokenEndPoint As String, ByVal SPPGetUsersEndPoint As String, ByVal SPPRHBDuitNowQRImageEndPoint As String, ByVal SPPRHBDuitNowQRTransactionInquiryEndPoint As String, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer, ByVal SPPGetRHBReflexTokenEndPoint As String, ByVal SPPGetActiveRHBUsersEndPoint As String, ByVal Original_AcSPPStoreID As String, ByVal Original_AcSPPStoreDesc As String, ByVal Original_AcCompanyID As String, ByVal Original_IsActive As String, ByVal Original_SPPTenantID As String, ByVal Original_SPPAPIClientID As String, ByVal Original_SPPAPIBaseUrl As String, ByVal Original_SPPAPIVersion As String, ByVal Original_SPPGetTokenEndPoint As String, ByVal Original_SPPRefreshTokenEndPoint As String, ByVal Original_SPPGetUsersEndPoint As String, ByVal Original_SPPRHBDuitNowQRImageEndPoint As String, ByVal Original_SPPRHBDuitNowQRTransactionInquiryEndPoint As String, ByVal Original_CreateBy As String, ByVal Original_CreateDate As Date, ByVal Original_EditBy As String, ByVal Original_EditDate As Date, ByVal Original_Stamp As Integer, ByVal Original_SPPGetRHBReflexTokenEndPoint As String, ByVal Original_SPPGetActiveRHBUsersEndPoint As String) As Integer
            Return Me.Update(Original_AcSPPStoreID, AcSPPStoreDesc, AcCompanyID, IsActive, SPPTenantID, SPPAPIClientID, SPPAPIClientSecret, SPPAPIBaseUrl, SPPAPIVersion, SPPGetTokenEndPoint, SPPRefreshTokenEndPoint, SPPGetUsersEndPoint, SPPRHBDuitNowQRImageEndPoint, SPPRHBDuitNowQRTransactionInquiryEndPoint, CreateBy, CreateDate, EditBy, EditDate, Stamp, SPPGetRHBReflexTokenEndPoint, SPPGetActiveRHBUsersEndPoint, Original_AcSPPStoreID, Original_AcSPPStoreDesc, Original_AcCompanyID, Original_IsActive, Original_SPPTenantID, Original_SPPAPIClientID, Original_SPPAPIBaseUrl, Original_SPPAPIVersion, Original_SPPGetTokenEndPoint, Original_SPPRefreshTokenEndPoint, Original_SPPGetUsersEndPoint, Original_SPPRHBDuitNowQRImageEndPoint, Original_SPPRHBDuitNowQRTransactionInquiryEndPoint, Original_CreateBy, Original_CreateDate, Original_EditBy, Original_EditDate, Original_Stamp, Original_SPPGetRHBReflexTokenEndPoint, Original_SPPGetActiveRHBUsersEndPoint)
        End Function
    End Class
    
End Namespace
