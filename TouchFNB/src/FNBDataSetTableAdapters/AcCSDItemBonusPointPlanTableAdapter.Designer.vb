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
    Partial Public Class AcCSDItemBonusPointPlanTableAdapter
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
            tableMapping.DataSetTable = "AcCSDItemBonusPointPlan"
            tableMapping.ColumnMappings.Add("DocumentNo", "DocumentNo")
            tableMapping.ColumnMappings.Add("ItemNo", "ItemNo")
            tableMapping.ColumnMappings.Add("ItemNoD", "ItemNoD")
            tableMapping.ColumnMappings.Add("AcINCardBonusPointPlanMID", "AcINCardBonusPointPlanMID")
            tableMapping.ColumnMappings.Add("ItemBonusPointMultiplier", "ItemBonusPointMultiplier")
            tableMapping.ColumnMappings.Add("ItemBonusPointMethod", "ItemBonusPointMethod")
            tableMapping.ColumnMappings.Add("ItemBonusPointFixedValue", "ItemBonusPointFixedValue")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [AcCSDItemBonusPointPlan] WHERE (([DocumentNo] = @Original_Document"& _ 
                "No) AND ([ItemNo] = @Original_ItemNo) AND ([ItemNoD] = @Original_ItemNoD) AND (("& _ 
                "@IsNull_AcINCardBonusPointPlanMID = 1 AND [AcINCardBonusPointPlanMID] IS NULL) O"& _ 
                "R ([AcINCardBonusPointPlanMID] = @Original_AcINCardBonusPointPlanMID)) AND ((@Is"& _ 
                "Null_ItemBonusPointMultiplier = 1 AND [ItemBonusPointMultiplier] IS NULL) OR ([I"& _ 
                "temBonusPointMultiplier] = @Original_ItemBonusPointMultiplier)) AND ([ItemBonusP"& _ 
                "ointMethod] = @Original_ItemBonusPointMethod) AND ([ItemBonusPointFixedValue] = "& _ 
                "@Original_ItemBonusPointFixedValue))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DocumentNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemNoD", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemNoD", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_AcINCardBonusPointPlanMID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcINCardBonusPointPlanMID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcINCardBonusPointPlanMID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcINCardBonusPointPlanMID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ItemBonusPointMultiplier", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemBonusPointMultiplier", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemBonusPointMultiplier", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "ItemBonusPointMultiplier", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemBonusPointMethod", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemBonusPointMethod", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemBonusPointFixedValue", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "ItemBonusPointFixedValue", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [AcCSDItemBonusPointPlan] ([DocumentNo], [ItemNo], [ItemNoD], [AcINCa"& _ 
                "rdBonusPointPlanMID], [ItemBonusPointMultiplier], [ItemBonusPointMethod], [ItemB"& _ 
                "onusPointFixedValue]) VALUES (@DocumentNo, @ItemNo, @ItemNoD, @AcINCardBonusPoin"& _ 
                "tPlanMID, @ItemBonusPointMultiplier, @ItemBonusPointMethod, @ItemBonusPointFixed"& _ 
                "Value);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT DocumentNo, ItemNo, ItemNoD, AcINCardBonusPointPlanMID,"& _ 
                " ItemBonusPointMultiplier, ItemBonusPointMethod, ItemBonusPointFixedValue FROM Ac"& _ 
                "CSDItemBonusPointPlan WHERE (DocumentNo = @DocumentNo) AND (ItemNo = @ItemNo)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocumentNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemNoD", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemNoD", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcINCardBonusPointPlanMID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcINCardBonusPointPlanMID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemBonusPointMultiplier", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "ItemBonusPointMultiplier", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemBonusPointMethod", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemBonusPointMethod", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemBonusPointFixedValue", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "ItemBonusPointFixedValue", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [AcCSDItemBonusPointPlan] SET [DocumentNo] = @DocumentNo, [ItemNo] = @Item"& _ 
                "No, [ItemNoD] = @ItemNoD, [AcINCardBonusPointPlanMID] = @AcINCardBonusPointPlanM"& _ 
                "ID, [ItemBonusPointMultiplier] = @ItemBonusPointMultiplier, [ItemBonusPointMetho"& _ 
                "d] = @ItemBonusPointMethod, [ItemBonusPointFixedValue] = @ItemBonusPointFixedVal"& _ 
                "ue WHERE (([DocumentNo] = @Original_DocumentNo) AND ([ItemNo] = @Original_ItemNo"& _ 
                ") AND ([ItemNoD] = @Original_ItemNoD) AND ((@IsNull_AcINCardBonusPointPlanMID = "& _ 
                "1 AND [AcINCardBonusPointPlanMID] IS NULL) OR ([AcINCardBonusPointPlanMID] = @Or"& _ 
                "iginal_AcINCardBonusPointPlanMID)) AND ((@IsNull_ItemBonusPointMultiplier = 1 AN"& _ 
                "D [ItemBonusPointMultiplier] IS NULL) OR ([ItemBonusPointMultiplier] = @Original"& _ 
                "_ItemBonusPointMultiplier)) AND ([ItemBonusPointMethod] = @Original_ItemBonusPoi"& _ 
                "ntMethod) AND ([ItemBonusPointFixedValue] = @Original_ItemBonusPointFixedValue))"& _ 
                ";"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT DocumentNo, ItemNo, ItemNoD, AcINCardBonusPointPlanMID, I"& _ 
                "temBonusPointMultiplier, ItemBonusPointMethod, ItemBonusPointFixedValue FROM AcC"& _ 
                "SDItemBonusPointPlan WHERE (DocumentNo = @DocumentNo) AND (ItemNo = @ItemNo)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocumentNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemNoD", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemNoD", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcINCardBonusPointPlanMID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcINCardBonusPointPlanMID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemBonusPointMultiplier", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "ItemBonusPointMultiplier", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemBonusPointMethod", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemBonusPointMethod", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemBonusPointFixedValue", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "ItemBonusPointFixedValue", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DocumentNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemNoD", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemNoD", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_AcINCardBonusPointPlanMID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcINCardBonusPointPlanMID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcINCardBonusPointPlanMID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcINCardBonusPointPlanMID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ItemBonusPointMultiplier", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemBonusPointMultiplier", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemBonusPointMultiplier", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "ItemBonusPointMultiplier", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemBonusPointMethod", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemBonusPointMethod", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemBonusPointFixedValue", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "ItemBonusPointFixedValue", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        DocumentNo, ItemNo, ItemNoD, AcINCardBonusPointPlanMID, ItemBonu"& _ 
                "sPointMultiplier, ItemBonusPointMethod, ItemBonusPointFixedValue"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM      "& _ 
                "      AcCSDItemBonusPointPlan"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (DocumentNo = @sDocNo)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sDocNo", Global.System.Data.SqlDbType.NVarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As FNBDataSet.AcCSDItemBonusPointPlanDataTable, ByVal sDocNo As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (sDocNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sDocNo")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(sDocNo,String)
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
        Public Overloads Overridable Function GetData(ByVal sDocNo As String) As FNBDataSet.AcCSDItemBonusPointPlanDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (sDocNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sDocNo")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(sDocNo,String)
            End If
            Dim dataTable As FNBDataSet.AcCSDItemBonusPointPlanDataTable = New FNBDataSet.AcCSDItemBonusPointPlanDataTable(true)
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As FNBDataSet.AcCSDItemBonusPointPlanDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As FNBDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "AcCSDItemBonusPointPlan")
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
        Public Overloads Overridable Function Delete(ByVal Original_DocumentNo As String, ByVal Original_ItemNo As Integer, ByVal Original_ItemNoD As Integer, ByVal Original_AcINCardBonusPointPlanMID As String, ByVal Original_ItemBonusPointMultiplier As Global.System.Nullable(Of Decimal), ByVal Original_ItemBonusPointMethod As String, ByVal Original_ItemBonusPointFixedValue As Decimal) As Integer
            If (Original_DocumentNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DocumentNo")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_DocumentNo,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_ItemNo,Integer)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_ItemNoD,Integer)
            If (Original_AcINCardBonusPointPlanMID Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_AcINCardBonusPointPlanMID,String)
            End If
            If (Original_ItemBonusPointMultiplier.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_ItemBonusPointMultiplier.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Original_ItemBonusPointMethod Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemBonusPointMethod")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_ItemBonusPointMethod,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_ItemBonusPointFixedValue,Decimal)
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
        Public Overloads Overridable Function Insert(ByVal DocumentNo As String, ByVal ItemNo As Integer, ByVal ItemNoD As Integer, ByVal AcINCardBonusPointPlanMID As String, ByVal ItemBonusPointMultiplier As Global.System.Nullable(Of Decimal), ByVal ItemBonusPointMethod As String, ByVal ItemBonusPointFixedValue As Decimal) As Integer
            If (DocumentNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DocumentNo")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(DocumentNo,String)
            End If
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(ItemNo,Integer)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(ItemNoD,Integer)
            If (AcINCardBonusPointPlanMID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(AcINCardBonusPointPlanMID,String)
            End If
            If (ItemBonusPointMultiplier.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(ItemBonusPointMultiplier.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (ItemBonusPointMethod Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemBonusPointMethod")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(ItemBonusPointMethod,String)
            End If
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(ItemBonusPointFixedValue,Decimal)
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
        Public Overloads Overridable Function Update(ByVal DocumentNo As String, ByVal ItemNo As Integer, ByVal ItemNoD As Integer, ByVal AcINCardBonusPointPlanMID As String, ByVal ItemBonusPointMultiplier As Global.System.Nullable(Of Decimal), ByVal ItemBonusPointMethod As String, ByVal ItemBonusPointFixedValue As Decimal, ByVal Original_DocumentNo As String, ByVal Original_ItemNo As Integer, ByVal Original_ItemNoD As Integer, ByVal Original_AcINCardBonusPointPlanMID As String, ByVal Original_ItemBonusPointMultiplier As Global.System.Nullable(Of Decimal), ByVal Original_ItemBonusPointMethod As String, ByVal Original_ItemBonusPointFixedValue As Decimal) As Integer
            If (DocumentNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DocumentNo")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(DocumentNo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(ItemNo,Integer)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(ItemNoD,Integer)
            If (AcINCardBonusPointPlanMID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(AcINCardBonusPointPlanMID,String)
            End If
            If (ItemBonusPointMultiplier.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(ItemBonusPointMultiplier.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (ItemBonusPointMethod Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ItemBonusPointMethod")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(ItemBonusPointMethod,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(ItemBonusPointFixedValue,Decimal)
            If (Original_DocumentNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DocumentNo")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Original_DocumentNo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Original_ItemNo,Integer)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Original_ItemNoD,Integer)
            If (Original_AcINCardBonusPointPlanMID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_AcINCardBonusPointPlanMID,String)
            End If
            If (Original_ItemBonusPointMultiplier.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_ItemBonusPointMultiplier.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (Original_ItemBonusPointMethod Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ItemBonusPointMethod")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_ItemBonusPointMethod,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_ItemBonusPointFixedValue,Decimal)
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
        Public Overloads Overridable Function Update(ByVal ItemNoD As Integer, ByVal AcINCardBonusPointPlanMID As String, ByVal ItemBonusPointMultiplier As Global.System.Nullable(Of Decimal), ByVal ItemBonusPointMethod As String, ByVal ItemBonusPointFixedValue As Decimal, ByVal Original_DocumentNo As String, ByVal Original_ItemNo As Integer, ByVal Original_ItemNoD As Integer, ByVal Original_AcINCardBonusPointPlanMID As String, ByVal Original_ItemBonusPointMultiplier As Global.System.Nullable(Of Decimal), ByVal Original_ItemBonusPointMethod As String, ByVal Original_ItemBonusPointFixedValue As Decimal) As Integer
            Return Me.Update(Original_DocumentNo, Original_ItemNo, ItemNoD, AcINCardBonusPointPlanMID, ItemBonusPointMultiplier, ItemBonusPointMethod, ItemBonusPointFixedValue, Original_DocumentNo, Original_ItemNo, Original_ItemNoD, Original_AcINCardBonusPointPlanMID, Original_ItemBonusPointMultiplier, Original_ItemBonusPointMethod, Original_ItemBonusPointFixedValue)
        End Function
        
        Public Property InsertCommandTimeout() As Integer
            Get
                Return Me.Adapter.InsertCommand.CommandTimeout
            End Get
            Set
                Me.Adapter.InsertCommand.CommandTimeout = value
            End Set
        End Property
        
        Public Property UpdateCommandTimeout() As Integer
            Get
                Return Me.Adapter.UpdateCommand.CommandTimeout
            End Get
            Set
                Me.Adapter.UpdateCommand.CommandTimeout = value
            End Set
        End Property
        
        Public Property DeleteCommandTimeout() As Integer
            Get
                Return Me.Adapter.DeleteCommand.CommandTimeout
            End Get
            Set
                Me.Adapter.DeleteCommand.CommandTimeout = value
            End Set
        End Property
    End Class
    
End Namespace
