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
    Public Class AcCSDMifareTableAdapter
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
            tableMapping.DataSetTable = "AcCSDMifare"
            tableMapping.ColumnMappings.Add("AcCSDMifareID", "AcCSDMifareID")
            tableMapping.ColumnMappings.Add("DocumentNo", "DocumentNo")
            tableMapping.ColumnMappings.Add("TrxType", "TrxType")
            tableMapping.ColumnMappings.Add("ItemNo", "ItemNo")
            tableMapping.ColumnMappings.Add("AcMifareCardID", "AcMifareCardID")
            tableMapping.ColumnMappings.Add("MifareActivateDate", "MifareActivateDate")
            tableMapping.ColumnMappings.Add("MifareActivateNoOfDay", "MifareActivateNoOfDay")
            tableMapping.ColumnMappings.Add("MifareNoOfEntrance", "MifareNoOfEntrance")
            tableMapping.ColumnMappings.Add("MifareOpenCredit", "MifareOpenCredit")
            tableMapping.ColumnMappings.Add("MifareCredit", "MifareCredit")
            tableMapping.ColumnMappings.Add("MifareCreditBalance", "MifareCreditBalance")
            tableMapping.ColumnMappings.Add("CreateBy", "CreateBy")
            tableMapping.ColumnMappings.Add("CreateDate", "CreateDate")
            tableMapping.ColumnMappings.Add("Stamp", "Stamp")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [AcCSDMifare] WHERE (([AcCSDMifareID] = @Original_AcCSDMifareID) AND ("& _ 
                "[DocumentNo] = @Original_DocumentNo) AND ([TrxType] = @Original_TrxType) AND ([It"& _ 
                "emNo] = @Original_ItemNo) AND ([AcMifareCardID] = @Original_AcMifareCardID) AND (["& _ 
                "MifareActivateDate] = @Original_MifareActivateDate) AND ([MifareActivateNoOfDay]"& _ 
                " = @Original_MifareActivateNoOfDay) AND ([MifareNoOfEntrance] = @Original_MifareN"& _ 
                "oOfEntrance) AND ([MifareOpenCredit] = @Original_MifareOpenCredit) AND ([MifareCr"& _ 
                "edit] = @Original_MifareCredit) AND ([MifareCreditBalance] = @Original_MifareCred"& _ 
                "itBalance) AND ([CreateBy] = @Original_CreateBy) AND ([CreateDate] = @Original_Cr"& _ 
                "eateDate) AND ([Stamp] = @Original_Stamp))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcCSDMifareID", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcCSDMifareID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DocumentNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TrxType", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TrxType", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcMifareCardID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcMifareCardID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MifareActivateDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MifareActivateDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MifareActivateNoOfDay", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MifareActivateNoOfDay", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MifareNoOfEntrance", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MifareNoOfEntrance", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MifareOpenCredit", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "MifareOpenCredit", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MifareCredit", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "MifareCredit", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MifareCreditBalance", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "MifareCreditBalance", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CreateBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreateBy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CreateDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreateDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Stamp", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Stamp", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [AcCSDMifare] ([DocumentNo], [TrxType], [ItemNo], [AcMifareCardID], [Mi"& _ 
                "fareActivateDate], [MifareActivateNoOfDay], [MifareNoOfEntrance], [MifareOpenCred"& _ 
                "it], [MifareCredit], [MifareCreditBalance], [CreateBy], [CreateDate], [Stamp]) VA"& _ 
                "LUES (@DocumentNo, @TrxType, @ItemNo, @AcMifareCardID, @MifareActivateDate, @Mifa"& _ 
                "reActivateNoOfDay, @MifareNoOfEntrance, @MifareOpenCredit, @MifareCredit, @Mifare"& _ 
                "CreditBalance, @CreateBy, @CreateDate, @Stamp);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT AcC"& _ 
                "SDMifareID, DocumentNo, TrxType, ItemNo, AcMifareCardID, MifareActivateDate, Mifa"& _ 
                "reActivateNoOfDay, MifareNoOfEntrance, MifareOpenCredit, MifareCredit, MifareCred"& _ 
                "itBalance, CreateBy, CreateDate, Stamp FROM AcCSDMifare WHERE (AcCSDMifareID = SC"& _ 
                "OPE_IDENTITY())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocumentNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TrxType", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TrxType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcMifareCardID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcMifareCardID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MifareActivateDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MifareActivateDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MifareActivateNoOfDay", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MifareActivateNoOfDay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MifareNoOfEntrance", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MifareNoOfEntrance", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MifareOpenCredit", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "MifareOpenCredit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MifareCredit", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "MifareCredit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MifareCreditBalance", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "MifareCreditBalance", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreateBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreateBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreateDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreateDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Stamp", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Stamp", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [AcCSDMifare] SET [DocumentNo] = @DocumentNo, [TrxType] = @TrxType, [ItemNo"& _ 
                "] = @ItemNo, [AcMifareCardID] = @AcMifareCardID, [MifareActivateDate] = @Mifare"& _ 
                "ActivateDate, [MifareActivateNoOfDay] = @MifareActivateNoOfDay, [MifareNoOfEntra"& _ 
                "nce] = @MifareNoOfEntrance, [MifareOpenCredit] = @MifareOpenCredit, [MifareCredit"& _ 
                "] = @MifareCredit, [MifareCreditBalance] = @MifareCreditBalance, [CreateBy] = @Cr"& _ 
                "eateBy, [CreateDate] = @CreateDate, [Stamp] = @Stamp WHERE (([AcCSDMifareID] = @O"& _ 
                "riginal_AcCSDMifareID) AND ([DocumentNo] = @Original_DocumentNo) AND ([TrxType] ="& _ 
                " @Original_TrxType) AND ([ItemNo] = @Original_ItemNo) AND ([AcMifareCardID] = @Or"& _ 
                "iginal_AcMifareCardID) AND ([MifareActivateDate] = @Original_MifareActivateDate) "& _ 
                "AND ([MifareActivateNoOfDay] = @Original_MifareActivateNoOfDay) AND ([MifareNoOfE"& _ 
                "ntrance] = @Original_MifareNoOfEntrance) AND ([MifareOpenCredit] = @Original_Mifa"& _ 
                "reOpenCredit) AND ([MifareCredit] = @Original_MifareCredit) AND ([MifareCreditBal"& _ 
                "ance] = @Original_MifareCreditBalance) AND ([CreateBy] = @Original_CreateBy) AND "& _ 
                "([CreateDate] = @Original_CreateDate) AND ([Stamp] = @Original_Stamp));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Ac"& _ 
                "CSDMifareID, DocumentNo, TrxType, ItemNo, AcMifareCardID, MifareActivateDate, Mif"& _ 
                "areActivateNoOfDay, MifareNoOfEntrance, MifareOpenCredit, MifareCredit, MifareCre"& _ 
                "ditBalance, CreateBy, CreateDate, Stamp FROM AcCSDMifare WHERE (AcCSDMifareID = @"& _ 
                "AcCSDMifareID)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocumentNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TrxType", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TrxType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcMifareCardID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcMifareCardID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MifareActivateDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MifareActivateDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MifareActivateNoOfDay", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MifareActivateNoOfDay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MifareNoOfEntrance", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MifareNoOfEntrance", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MifareOpenCredit", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "MifareOpenCredit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MifareCredit", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "MifareCredit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MifareCreditBalance", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "MifareCreditBalance", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreateBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreateBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreateDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreateDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Stamp", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Stamp", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcCSDMifareID", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcCSDMifareID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DocumentNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TrxType", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TrxType", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcMifareCardID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcMifareCardID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MifareActivateDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MifareActivateDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MifareActivateNoOfDay", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MifareActivateNoOfDay", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MifareNoOfEntrance", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MifareNoOfEntrance", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MifareOpenCredit", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "MifareOpenCredit", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MifareCredit", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "MifareCredit", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MifareCreditBalance", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "MifareCreditBalance", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CreateBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreateBy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CreateDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreateDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Stamp", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Stamp", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcCSDMifareID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "AcCSDMifareID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        AcCSDMifareID, DocumentNo, TrxType, ItemNo, AcMifareCardID, Mifare"& _ 
                "ActivateDate, MifareActivateNoOfDay, MifareNoOfEntrance, MifareOpenCredit, Mifare"& _ 
                "Credit, MifareCreditBalance, CreateBy, CreateDate, Stamp"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            AcCSDMifare"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As FNBDataSet.AcCSDMifareDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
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
        Public Overloads Overridable Function GetData() As FNBDataSet.AcCSDMifareDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As FNBDataSet.AcCSDMifareDataTable = New FNBDataSet.AcCSDMifareDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As FNBDataSet.AcCSDMifareDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As FNBDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "AcCSDMifare")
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
        Public Overloads Overridable Function Delete(ByVal Original_AcCSDMifareID As Long, ByVal Original_DocumentNo As String, ByVal Original_TrxType As String, ByVal Original_ItemNo As Integer, ByVal Original_AcMifareCardID As String, ByVal Original_MifareActivateDate As Date, ByVal Original_MifareActivateNoOfDay As Integer, ByVal Original_MifareNoOfEntrance As Integer, ByVal Original_MifareOpenCredit As Decimal, ByVal Original_MifareCredit As Decimal, ByVal Original_MifareCreditBalance As Decimal, ByVal Original_CreateBy As String, ByVal Original_CreateDate As Date, ByVal Original_Stamp As Integer) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_AcCSDMifareID,Long)
            If (Original_DocumentNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DocumentNo")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_DocumentNo,String)
            End If
            If (Original_TrxType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TrxType")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_TrxType,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_ItemNo,Integer)
            If (Original_AcMifareCardID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcMifareCardID")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_AcMifareCardID,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_MifareActivateDate,Date)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_MifareActivateNoOfDay,Integer)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_MifareNoOfEntrance,Integer)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_MifareOpenCredit,Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_MifareCredit,Decimal)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_MifareCreditBalance,Decimal)
            If (Original_CreateBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CreateBy")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_CreateBy,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_CreateDate,Date)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Stamp,Integer)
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
        Public Overloads Overridable Function Insert(ByVal DocumentNo As String, ByVal TrxType As String, ByVal ItemNo As Integer, ByVal AcMifareCardID As String, ByVal MifareActivateDate As Date, ByVal MifareActivateNoOfDay As Integer, ByVal MifareNoOfEntrance As Integer, ByVal MifareOpenCredit As Decimal, ByVal MifareCredit As Decimal, ByVal MifareCreditBalance As Decimal, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal Stamp As Integer) As Integer
            If (DocumentNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DocumentNo")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(DocumentNo,String)
            End If
            If (TrxType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TrxType")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(TrxType,String)
            End If
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(ItemNo,Integer)
            If (AcMifareCardID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcMifareCardID")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(AcMifareCardID,String)
            End If
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(MifareActivateDate,Date)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(MifareActivateNoOfDay,Integer)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(MifareNoOfEntrance,Integer)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(MifareOpenCredit,Decimal)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(MifareCredit,Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(MifareCreditBalance,Decimal)
            If (CreateBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CreateBy")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(CreateBy,String)
            End If
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(CreateDate,Date)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Stamp,Integer)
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
        Public Overloads Overridable Function Update(ByVal DocumentNo As String, ByVal TrxType As String, ByVal ItemNo As Integer, ByVal AcMifareCardID As String, ByVal MifareActivateDate As Date, ByVal MifareActivateNoOfDay As Integer, ByVal MifareNoOfEntrance As Integer, ByVal MifareOpenCredit As Decimal, ByVal MifareCredit As Decimal, ByVal MifareCreditBalance As Decimal, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal Stamp As Integer, ByVal Original_AcCSDMifareID As Long, ByVal Original_DocumentNo As String, ByVal Original_TrxType As String, ByVal Original_ItemNo As Integer, ByVal Original_AcMifareCardID As String, ByVal Original_MifareActivateDate As Date, ByVal Original_MifareActivateNoOfDay As Integer, ByVal Original_MifareNoOfEntrance As Integer, ByVal Original_MifareOpenCredit As Decimal, ByVal Original_MifareCredit As Decimal, ByVal Original_MifareCreditBalance As Decimal, ByVal Original_CreateBy As String, ByVal Original_CreateDate As Date, ByVal Original_Stamp As Integer, ByVal AcCSDMifareID As Long) As Integer
            If (DocumentNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DocumentNo")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(DocumentNo,String)
            End If
            If (TrxType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TrxType")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(TrxType,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(ItemNo,Integer)
            If (AcMifareCardID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcMifareCardID")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(AcMifareCardID,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(MifareActivateDate,Date)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(MifareActivateNoOfDay,Integer)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(MifareNoOfEntrance,Integer)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(MifareOpenCredit,Decimal)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(MifareCredit,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(MifareCreditBalance,Decimal)
            If (CreateBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CreateBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(CreateBy,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(CreateDate,Date)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Stamp,Integer)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_AcCSDMifareID,Long)
            If (Original_DocumentNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DocumentNo")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_DocumentNo,String)
            End If
            If (Original_TrxType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TrxType")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_TrxType,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_ItemNo,Integer)
            If (Original_AcMifareCardID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcMifareCardID")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_AcMifareCardID,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_MifareActivateDate,Date)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_MifareActivateNoOfDay,Integer)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_MifareNoOfEntrance,Integer)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_MifareOpenCredit,Decimal)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_MifareCredit,Decimal)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_MifareCreditBalance,Decimal)
            If (Original_CreateBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CreateBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_CreateBy,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_CreateDate,Date)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_Stamp,Integer)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(AcCSDMifareID,Long)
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
        Public Overloads Overridable Function Update(ByVal DocumentNo As String, ByVal TrxType As String, ByVal ItemNo As Integer, ByVal AcMifareCardID As String, ByVal MifareActivateDate As Date, ByVal MifareActivateNoOfDay As Integer, ByVal MifareNoOfEntrance As Integer, ByVal MifareOpenCredit As Decimal, ByVal MifareCredit As Decimal, ByVal MifareCreditBalance As Decimal, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal Stamp As Integer, ByVal Original_AcCSDMifareID As Long, ByVal Original_DocumentNo As String, ByVal Original_TrxType As String, ByVal Original_ItemNo As Integer, ByVal Original_AcMifareCardID As String, ByVal Original_MifareActivateDate As Date, ByVal Original_MifareActivateNoOfDay As Integer, ByVal Original_MifareNoOfEntrance As Integer, ByVal Original_MifareOpenCredit As Decimal, ByVal Original_MifareCredit As Decimal, ByVal Original_MifareCreditBalance As Decimal, ByVal Original_CreateBy As String, ByVal Original_CreateDate As Date, ByVal Original_Stamp As Integer) As Integer
            Return Me.Update(DocumentNo, TrxType, ItemNo, AcMifareCardID, MifareActivateDate, MifareActivateNoOfDay, MifareNoOfEntrance, MifareOpenCredit, MifareCredit, MifareCreditBalance, CreateBy, CreateDate, Stamp, Original_AcCSDMifareID, Original_DocumentNo, Original_TrxType, Original_ItemNo, Original_AcMifareCardID, Original_MifareActivateDate, Original_MifareActivateNoOfDay, Original_MifareNoOfEntrance, Original_MifareOpenCredit, Original_MifareCredit, Original_MifareCreditBalance, Original_CreateBy, Original_CreateDate, Original_Stamp, Original_AcCSDMifareID)
        End Function
    End Class
    
End Namespace
