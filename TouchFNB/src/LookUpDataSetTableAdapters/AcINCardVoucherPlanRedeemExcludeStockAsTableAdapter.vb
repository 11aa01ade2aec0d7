Namespace LookUpDataSetTableAdapters

    ''' <summary>
    ''' Table adapter for the AcINCardVoucherPlanRedeemExcludeStockAs table, which holds the stock,
    ''' units, categories, brands and groups excluded from a voucher plan's redemption. It loads the
    ''' rows for one plan and writes changes back. Deletes and updates match on every original
    ''' column value.
    ''' </summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),
     Global.System.ComponentModel.ToolboxItem(True),
     Global.System.ComponentModel.DataObjectAttribute(True),
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>
    Partial Public Class AcINCardVoucherPlanRedeemExcludeStockAsTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Created on first use of Adapter together with its insert, update and delete commands.
        ''' The select command is set per call from CommandCollection.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        ''' <summary>
        ''' Holds the one connection that every command of this adapter uses. It stays Nothing until
        ''' Connection is first read or assigned, so assigning Connection before any query or save
        ''' decides which database all commands reach.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection

        ''' <summary>
        ''' Holds the query commands, which are kept apart from the adapter. Only index 0 is filled,
        ''' and Fill and GetData copy it into the adapter's SelectCommand on each call.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

        ''' <summary>
        ''' When True, Fill empties the target table before loading. The constructor sets it to
        ''' True.
        ''' </summary>
        Private _clearBeforeFill As Boolean

        ''' <summary>
        ''' Builds no adapter, connection or command. All of them are created on first use, so
        ''' constructing an instance reads neither settings nor the database.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub New()
            MyBase.New
            ' With this default, Fill replaces the table's contents instead of adding to them.
            Me.ClearBeforeFill = True
        End Sub

        ''' <summary>
        ''' Private, so callers reach the insert, update and delete commands only through the typed
        ''' methods below. Each of those methods reads this property first, and that read is what
        ''' runs InitAdapter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' Built once and reused, so the command objects and their parameter collections
                ' are shared by every call on this instance.
                If (Me._adapter Is Nothing) Then
                    ' InitAdapter reads Me.Connection for each write command, so the first read of
                    ' Adapter can also create the default connection.
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        ''' <summary>
        ''' Friend, so only code in the same assembly can replace the connection. This lets every
        ''' command be pointed at another database, or at a connection the caller opens and closes
        ''' itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                ' Built from the FNBConnectionString setting only if no connection has been
                ' assigned.
                If (Me._connection Is Nothing) Then
                    ' After this the field is set, so every later read returns the same
                    ' SqlConnection object.
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field must be set before Adapter and CommandCollection are read below. Those
                ' getters may build their commands on first use and would take Me.Connection, so
                ' setting the field first gives them the new connection and not one built from
                ' settings.
                Me._connection = value
                ' Assigning a new connection does not close or dispose the old one. If the adapter
                ' was built earlier, its write commands still point at the old connection, and
                ' these assignments move them across. If it is built just now, InitAdapter has
                ' already used the new field value and the assignments change nothing.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' The select command is reached only through this collection. Fill and GetData
                ' assign it to the adapter on every call, so it follows a connection change
                ' without being set here.
                Dim i As Integer = 0
                ' Reading CommandCollection may build it here. In that case its command already
                ' has the new connection and is simply given it again.
                Do While (i < Me.CommandCollection.Length)
                    ' A Nothing slot is skipped. This class only ever fills index 0.
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        Me.CommandCollection(i).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        ''' <summary>
        ''' Protected, so a derived adapter can reach the query commands by index. Index 0 is the
        ''' only one this class builds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                ' Built lazily, using whatever Connection holds at that moment.
                If (Me._commandCollection Is Nothing) Then
                    ' InitCommandCollection reads Connection, which may itself create the default
                    ' connection from settings.
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        ''' <summary>
        ''' Read only by Fill. GetData and every Update, Insert and Delete overload ignore it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        ''' <summary>
        ''' Runs once, from the Adapter getter. The mapping and the three write commands built here
        ''' are reused by every later Update, Insert and Delete on this instance, so parameter
        ''' values set by one call stay on the command until the next call overwrites them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Private Sub InitAdapter()
            ' Sets up the mapping and the three write commands. Select is not among them, because
            ' Fill and GetData supply it from CommandCollection.
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' "Table" is the name the data adapter gives the first result set. This maps it, and
            ' its columns by the same names, onto the typed table.
            tableMapping.SourceTable = "Table"
            ' This name must equal the typed table's TableName. Update(dataSet) passes the same
            ' string and relies on this mapping to reach the table.
            tableMapping.DataSetTable = "AcINCardVoucherPlanRedeemExcludeStockAs"
            ' Each of the 15 columns maps to a column of the same name. Renaming a column
            ' therefore needs a matching change here, in every SQL text and in every parameter's
            ' source column below.
            tableMapping.ColumnMappings.Add("AcINCardVoucherPlanRedeemExcludeStockAsID", "AcINCardVoucherPlanRedeemExcludeStockAsID")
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
            ' This mapping also lets Update(dataSet) find the typed table by its name.
            Me._adapter.TableMappings.Add(tableMapping)
            ' The delete command is built first. Its parameters read each row's Original version,
            ' which holds the values loaded from the database before any local edit.
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            ' Reading Me.Connection here may create the default connection from settings if none
            ' was assigned.
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' Every column must still hold the value it had when the row was read, and Stamp is
            ' compared too. If another user changed any column in the meantime, nothing matches
            ' and no row is deleted. A column equal to NULL never satisfies "=", so such a row
            ' cannot be deleted this way.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [AcINCardVoucherPlanRedeemExcludeStockAs] WHERE (([AcINCardVoucherPlanRedeemExcludeStockAsID] = @Original_AcINCardVoucherPlanRedeemExcludeStockAsID) AND ([AcINCardVoucherPlanMID] = @Original_AcINCardVoucherPlanMID) AND ([ItemNo] = @Original_ItemNo) AND ([ItemDisplaySeq] = @Original_ItemDisplaySeq) AND ([AcCompanyID] = @Original_AcCompanyID) AND ([AcStockID] = @Original_AcStockID) AND ([AcStockUOMID] = @Original_AcStockUOMID) AND ([AcStockCategoryID] = @Original_AcStockCategoryID) AND ([AcStockBrandID] = @Original_AcStockBrandID) AND ([AcStockGroupID] = @Original_AcStockGroupID) AND ([CreateBy] = @Original_CreateBy) AND ([CreateDate] = @Original_CreateDate) AND ([EditBy] = @Original_EditBy) AND ([EditDate] = @Original_EditDate) AND ([Stamp] = @Original_Stamp))"
            ' Plain SQL text with named parameters. SqlClient binds them by name, so the names in
            ' the text and in the parameter list must agree, apart from the index order the typed
            ' methods rely on.
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' Parameter order is load-bearing: Delete fills these by index 0 to 14 in this exact
            ' order. Inserting, removing or reordering an entry shifts every later index. Size 0
            ' lets the length follow the value sent.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcINCardVoucherPlanRedeemExcludeStockAsID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AcINCardVoucherPlanRedeemExcludeStockAsID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcINCardVoucherPlanMID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AcINCardVoucherPlanMID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "ItemNo", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            ' Sent as decimal with precision 18 and scale 2, the same on the insert and update
            ' commands.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemDisplaySeq", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(18, Byte), CType(2, Byte), "ItemDisplaySeq", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcCompanyID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AcCompanyID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcStockID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AcStockID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcStockUOMID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AcStockUOMID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcStockCategoryID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AcStockCategoryID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcStockBrandID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AcStockBrandID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcStockGroupID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AcStockGroupID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CreateBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "CreateBy", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CreateDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "CreateDate", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EditBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "EditBy", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EditDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "EditDate", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            ' The Stamp compared here lets a change by someone else be detected even when the
            ' other columns look the same.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Stamp", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Stamp", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            ' The insert writes all 15 columns, the id included. The caller or the row must
            ' therefore supply the id, because nothing in this adapter generates one.
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' The trailing SELECT reads the inserted row back by its id. When the data adapter
            ' runs this command, the returned values are copied into the DataRow, so values the
            ' database sets or changes show up locally. When Insert calls it with ExecuteNonQuery,
            ' that result set is discarded.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [AcINCardVoucherPlanRedeemExcludeStockAs] ([AcINCardVoucherPlanRedeemExcludeStockAsID], [AcINCardVoucherPlanMID], [ItemNo], [ItemDisplaySeq], [AcCompanyID], [AcStockID], [AcStockUOMID], [AcStockCategoryID], [AcStockBrandID], [AcStockGroupID], [CreateBy], [CreateDate], [EditBy], [EditDate], [Stamp]) VALUES (@AcINCardVoucherPlanRedeemExcludeStockAsID, @AcINCardVoucherPlanMID, @ItemNo, @ItemDisplaySeq, @AcCompanyID, @AcStockID, @AcStockUOMID, @AcStockCategoryID, @AcStockBrandID, @AcStockGroupID, @CreateBy, @CreateDate, @EditBy, @EditDate, @Stamp);" & vbCrLf & "SELECT AcINCardVoucherPlanRedeemExcludeStockAsID, AcINCardVoucherPlanMID, ItemNo, ItemDisplaySeq, AcCompanyID, AcStockID, AcStockUOMID, AcStockCategoryID, AcStockBrandID, AcStockGroupID, CreateBy, CreateDate, EditBy, EditDate, Stamp FROM AcINCardVoucherPlanRedeemExcludeStockAs WHERE (AcINCardVoucherPlanRedeemExcludeStockAsID = @AcINCardVoucherPlanRedeemExcludeStockAsID)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Current version: when the data adapter runs this, each value comes from the row as
            ' it is now. The index order 0 to 14 is relied on by Insert.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcINCardVoucherPlanRedeemExcludeStockAsID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AcINCardVoucherPlanRedeemExcludeStockAsID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcINCardVoucherPlanMID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AcINCardVoucherPlanMID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "ItemNo", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemDisplaySeq", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(18, Byte), CType(2, Byte), "ItemDisplaySeq", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcCompanyID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AcCompanyID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcStockID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AcStockID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcStockUOMID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AcStockUOMID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcStockCategoryID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AcStockCategoryID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcStockBrandID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AcStockBrandID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcStockGroupID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AcStockGroupID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreateBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "CreateBy", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreateDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "CreateDate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EditBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "EditBy", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EditDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "EditDate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' Stamp is written exactly as the row holds it. Nothing in this adapter changes it, so
            ' that value is what later updates and deletes compare against.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Stamp", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Stamp", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' The update command keeps both row versions. The first 15 parameters use the row's
            ' Current values and the last 15 its Original values.
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' The SET list writes every column, the id included, and the WHERE list holds the
            ' optimistic check on all original values. The trailing SELECT looks the row up by the
            ' new id, so a changed key still refreshes the right row.
            Me._adapter.UpdateCommand.CommandText = "UPDATE [AcINCardVoucherPlanRedeemExcludeStockAs] SET [AcINCardVoucherPlanRedeemExcludeStockAsID] = @AcINCardVoucherPlanRedeemExcludeStockAsID, [AcINCardVoucherPlanMID] = @AcINCardVoucherPlanMID, [ItemNo] = @ItemNo, [ItemDisplaySeq] = @ItemDisplaySeq, [AcCompanyID] = @AcCompanyID, [AcStockID] = @AcStockID, [AcStockUOMID] = @AcStockUOMID, [AcStockCategoryID] = @AcStockCategoryID, [AcStockBrandID] = @AcStockBrandID, [AcStockGroupID] = @AcStockGroupID, [CreateBy] = @CreateBy, [CreateDate] = @CreateDate, [EditBy] = @EditBy, [EditDate] = @EditDate, [Stamp] = @Stamp WHERE (([AcINCardVoucherPlanRedeemExcludeStockAsID] = @Original_AcINCardVoucherPlanRedeemExcludeStockAsID) AND ([AcINCardVoucherPlanMID] = @Original_AcINCardVoucherPlanMID) AND ([ItemNo] = @Original_ItemNo) AND ([ItemDisplaySeq] = @Original_ItemDisplaySeq) AND ([AcCompanyID] = @Original_AcCompanyID) AND ([AcStockID] = @Original_AcStockID) AND ([AcStockUOMID] = @Original_AcStockUOMID) AND ([AcStockCategoryID] = @Original_AcStockCategoryID) AND ([AcStockBrandID] = @Original_AcStockBrandID) AND ([AcStockGroupID] = @Original_AcStockGroupID) AND ([CreateBy] = @Original_CreateBy) AND ([CreateDate] = @Original_CreateDate) AND ([EditBy] = @Original_EditBy) AND ([EditDate] = @Original_EditDate) AND ([Stamp] = @Original_Stamp));" & vbCrLf & "SELECT AcINCardVoucherPlanRedeemExcludeStockAsID, AcINCardVoucherPlanMID, ItemNo, ItemDisplaySeq, AcCompanyID, AcStockID, AcStockUOMID, AcStockCategoryID, AcStockBrandID, AcStockGroupID, CreateBy, CreateDate, EditBy, EditDate, Stamp FROM AcINCardVoucherPlanRedeemExcludeStockAs WHERE (AcINCardVoucherPlanRedeemExcludeStockAsID = @AcINCardVoucherPlanRedeemExcludeStockAsID)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' Indices 0 to 14 carry the new values. They are taken from the row's Current version.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcINCardVoucherPlanRedeemExcludeStockAsID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AcINCardVoucherPlanRedeemExcludeStockAsID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcINCardVoucherPlanMID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AcINCardVoucherPlanMID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "ItemNo", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemDisplaySeq", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(18, Byte), CType(2, Byte), "ItemDisplaySeq", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcCompanyID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AcCompanyID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcStockID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AcStockID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcStockUOMID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AcStockUOMID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcStockCategoryID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AcStockCategoryID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcStockBrandID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AcStockBrandID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcStockGroupID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AcStockGroupID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreateBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "CreateBy", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreateDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "CreateDate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EditBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "EditBy", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EditDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "EditDate", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Stamp", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Stamp", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            ' Indices 15 to 29 carry the values read from the row's Original version for the WHERE
            ' check. The update method sets them by these positions, so this order must not
            ' change.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcINCardVoucherPlanRedeemExcludeStockAsID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AcINCardVoucherPlanRedeemExcludeStockAsID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcINCardVoucherPlanMID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AcINCardVoucherPlanMID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "ItemNo", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemDisplaySeq", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, CType(18, Byte), CType(2, Byte), "ItemDisplaySeq", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcCompanyID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AcCompanyID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcStockID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AcStockID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcStockUOMID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AcStockUOMID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcStockCategoryID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AcStockCategoryID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcStockBrandID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AcStockBrandID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcStockGroupID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AcStockGroupID", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CreateBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "CreateBy", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CreateDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "CreateDate", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EditBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "EditBy", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EditDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "EditDate", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Stamp", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Stamp", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        End Sub

        ''' <summary>
        ''' Runs only when Connection is read while its field is Nothing. If Connection is assigned
        ''' first, this never runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            ' The connection string comes from application settings. Nothing is opened here.
            Me._connection.ConnectionString = My.MySettings.Default.FNBConnectionString
        End Sub

        ''' <summary>
        ''' Runs once, from the CommandCollection getter. The single command built here is shared by
        ''' Fill and GetData on this instance.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Private Sub InitCommandCollection()
            ' Array bound 0 gives one slot. Index 0 is the select-by-plan query used by Fill and
            ' GetData.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            ' Takes whatever connection is current at build time. A later Connection assignment
            ' reaches this command through the loop in the setter.
            Me._commandCollection(0).Connection = Me.Connection
            ' Returns every column of the rows that belong to one voucher plan. An id with no rows
            ' yields an empty table, not an error.
            Me._commandCollection(0).CommandText = "SELECT        AcINCardVoucherPlanRedeemExcludeStockAsID, AcINCardVoucherPlanMID, ItemNo, ItemDisplaySeq, AcCompanyID, AcStockID, AcStockUOMID, AcStockCategoryID, AcStockBrandID, AcStockGroupID, CreateBy, CreateDate, " & vbCrLf & "                         EditBy, EditDate, Stamp" & vbCrLf & "FROM            AcINCardVoucherPlanRedeemExcludeStockAs" & vbCrLf & "WHERE        (AcINCardVoucherPlanMID = @AcINCardVoucherPlanMID)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            ' Declared with size 20, unlike the write commands, which use size 0.
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcINCardVoucherPlanMID", Global.System.Data.SqlDbType.NVarChar, 20, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AcINCardVoucherPlanMID", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
        End Sub

        ''' <summary>
        ''' The DataObjectMethod attribute marks this as the default Fill method for designer data
        ''' binding.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)>
        Public Overridable Function Fill(ByVal dataTable As LookUpDataSet.AcINCardVoucherPlanRedeemExcludeStockAsDataTable, ByVal AcINCardVoucherPlanMID As String) As Integer
            ' The shared select command is assigned on every call, so a Connection change made
            ' after construction is used here too.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' Nothing is rejected before the database is touched. An empty string is passed
            ' through and simply matches rows whose plan id is empty.
            If (AcINCardVoucherPlanMID Is Nothing) Then
                ' By this point SelectCommand has already been replaced. That has no lasting
                ' effect, because every query call assigns it again.
                Throw New Global.System.ArgumentNullException("AcINCardVoucherPlanMID")
            Else
                ' The parameter was declared with size 20, so only the first 20 characters of a
                ' longer id are sent to the query.
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(AcINCardVoucherPlanMID, String)
            End If
            ' When ClearBeforeFill is False, loaded rows are added to those already in the table.
            If (Me.ClearBeforeFill = True) Then
                ' Clearing also throws away any unsaved Added, Modified or Deleted rows in the
                ' table. Pending changes must be saved with Update before calling Fill.
                dataTable.Clear
            End If
            ' Returns the number of rows the data adapter added or refreshed in the table.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            ' For example, filling an empty table for a plan that has 3 excluded entries returns
            ' 3.
            Return returnValue
        End Function

        ''' <summary>
        ''' Suited to callers that want a new table. The result shares no rows with any table the
        ''' caller already holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], True)>
        Public Overridable Function GetData(ByVal AcINCardVoucherPlanMID As String) As LookUpDataSet.AcINCardVoucherPlanRedeemExcludeStockAsDataTable
            ' Same query as Fill, but always into a new table, so ClearBeforeFill has no effect
            ' here.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (AcINCardVoucherPlanMID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcINCardVoucherPlanMID")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(AcINCardVoucherPlanMID, String)
            End If
            Dim dataTable As LookUpDataSet.AcINCardVoucherPlanRedeemExcludeStockAsDataTable = New LookUpDataSet.AcINCardVoucherPlanRedeemExcludeStockAsDataTable()
            ' The row count that Fill returns is discarded here. Callers can read the returned
            ' table's Rows.Count instead.
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        ''' <summary>
        ''' After a row is saved, the data adapter accepts its changes by default, so saved rows
        ''' become Unchanged and a second Update sends nothing for them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>
        Public Overloads Overridable Function Update(ByVal dataTable As LookUpDataSet.AcINCardVoucherPlanRedeemExcludeStockAsDataTable) As Integer
            ' Sends each Added, Modified and Deleted row through the insert, update or delete
            ' command. Unchanged rows are skipped. A command that affects 0 rows makes the data
            ' adapter throw DBConcurrencyException instead of returning 0.
            Return Me.Adapter.Update(dataTable)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>
        Public Overloads Overridable Function Update(ByVal dataSet As LookUpDataSet) As Integer
            ' Saves only the table named AcINCardVoucherPlanRedeemExcludeStockAs in the data set,
            ' found through the table mapping.
            Return Me.Adapter.Update(dataSet, "AcINCardVoucherPlanRedeemExcludeStockAs")
        End Function

        ''' <summary>
        ''' Saves one edited row without sending the table's other pending changes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' Wraps the single row in an array. The same insert, update or delete rules apply as
            ' for a whole table.
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            ' Rows are sent in array order. By default the first failing row throws and stops the
            ' rest, and rows saved before it stay saved.
            Return Me.Adapter.Update(dataRows)
        End Function

        ''' <summary>
        ''' Deletes by values rather than through a DataRow. The caller must pass every original
        ''' column value exactly as read from the database, or the WHERE clause matches nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, True)>
        Public Overridable Function Delete(ByVal Original_AcINCardVoucherPlanRedeemExcludeStockAsID As String, ByVal Original_AcINCardVoucherPlanMID As String, ByVal Original_ItemNo As Integer, ByVal Original_ItemDisplaySeq As Decimal, ByVal Original_AcCompanyID As String, ByVal Original_AcStockID As String, ByVal Original_AcStockUOMID As String, ByVal Original_AcStockCategoryID As String, ByVal Original_AcStockBrandID As String, ByVal Original_AcStockGroupID As String, ByVal Original_CreateBy As String, ByVal Original_CreateDate As Date, ByVal Original_EditBy As String, ByVal Original_EditDate As Date, ByVal Original_Stamp As Integer) As Integer
            ' Each reference argument is checked before its value is stored. Nothing reaches the
            ' database if any check throws, but parameters already set keep those values on the
            ' shared command.
            If (Original_AcINCardVoucherPlanRedeemExcludeStockAsID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcINCardVoucherPlanRedeemExcludeStockAsID")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_AcINCardVoucherPlanRedeemExcludeStockAsID, String)
            End If
            If (Original_AcINCardVoucherPlanMID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcINCardVoucherPlanMID")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_AcINCardVoucherPlanMID, String)
            End If
            ' Value-type arguments cannot be Nothing, so they are stored without a check.
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_ItemNo, Integer)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_ItemDisplaySeq, Decimal)
            If (Original_AcCompanyID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcCompanyID")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_AcCompanyID, String)
            End If
            If (Original_AcStockID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcStockID")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_AcStockID, String)
            End If
            If (Original_AcStockUOMID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcStockUOMID")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_AcStockUOMID, String)
            End If
            If (Original_AcStockCategoryID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcStockCategoryID")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_AcStockCategoryID, String)
            End If
            If (Original_AcStockBrandID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcStockBrandID")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_AcStockBrandID, String)
            End If
            If (Original_AcStockGroupID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcStockGroupID")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_AcStockGroupID, String)
            End If
            If (Original_CreateBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CreateBy")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_CreateBy, String)
            End If
            ' CreateDate takes part in the match, so it must equal the stored value to the
            ' database's datetime precision.
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_CreateDate, Date)
            If (Original_EditBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EditBy")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_EditBy, String)
            End If
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_EditDate, Date)
            ' Stamp must equal the value read earlier, or the delete affects no row.
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Stamp, Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            ' Opens only when the Open flag is not set. A connection the caller already opened,
            ' for example to share a transaction, is reused as it is.
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                ' An Open failure happens before the Try block, so the Finally block is never
                ' reached and no Close is attempted.
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try
                ' Returns the number of rows affected. 0 means no row matched the original values,
                ' because it was changed or already removed. This method does not throw in that
                ' case, so callers must check for 0 themselves.
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' Closes only if this method opened it, even when the command throws. A connection
                ' that was open on entry stays open for the caller.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function

        ''' <summary>
        ''' Inserts one row from plain values, without a DataRow. Nothing local is refreshed, and
        ''' the ids, dates and Stamp are stored exactly as passed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, True)>
        Public Overridable Function Insert(ByVal AcINCardVoucherPlanRedeemExcludeStockAsID As String, ByVal AcINCardVoucherPlanMID As String, ByVal ItemNo As Integer, ByVal ItemDisplaySeq As Decimal, ByVal AcCompanyID As String, ByVal AcStockID As String, ByVal AcStockUOMID As String, ByVal AcStockCategoryID As String, ByVal AcStockBrandID As String, ByVal AcStockGroupID As String, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal Stamp As Integer) As Integer
            ' Every string column is required here. Passing Nothing throws ArgumentNullException
            ' before the insert runs.
            If (AcINCardVoucherPlanRedeemExcludeStockAsID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcINCardVoucherPlanRedeemExcludeStockAsID")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(AcINCardVoucherPlanRedeemExcludeStockAsID, String)
            End If
            If (AcINCardVoucherPlanMID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcINCardVoucherPlanMID")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(AcINCardVoucherPlanMID, String)
            End If
            ' Value-type arguments cannot be Nothing and are stored without a check.
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(ItemNo, Integer)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(ItemDisplaySeq, Decimal)
            If (AcCompanyID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcCompanyID")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(AcCompanyID, String)
            End If
            If (AcStockID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcStockID")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(AcStockID, String)
            End If
            If (AcStockUOMID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcStockUOMID")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(AcStockUOMID, String)
            End If
            If (AcStockCategoryID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcStockCategoryID")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(AcStockCategoryID, String)
            End If
            If (AcStockBrandID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcStockBrandID")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(AcStockBrandID, String)
            End If
            If (AcStockGroupID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcStockGroupID")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(AcStockGroupID, String)
            End If
            If (CreateBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CreateBy")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(CreateBy, String)
            End If
            ' CreateDate and EditDate are Date values, which cannot be Nothing. This method
            ' therefore has no way to store NULL in either column.
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(CreateDate, Date)
            If (EditBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EditBy")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(EditBy, String)
            End If
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(EditDate, Date)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(Stamp, Integer)
            ' Captured before opening, so the Finally block knows whether it was the one that
            ' opened the connection.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try
                ' Returns the rows affected by the INSERT, normally 1. An insert the database
                ' rejects, for example a duplicate key, raises an exception instead.
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function

        ''' <summary>
        ''' Updates from plain values. The first 15 arguments form the SET list, and the last 15
        ''' must equal the row as it was read, or nothing changes. Because the id is in the SET
        ''' list, passing a new id different from the original moves the row to that key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)>
        Public Overloads Overridable Function Update( _
                    ByVal AcINCardVoucherPlanRedeemExcludeStockAsID As String, _
                    ByVal AcINCardVoucherPlanMID As String, _
                    ByVal ItemNo As Integer, _
                    ByVal ItemDisplaySeq As Decimal, _
                    ByVal AcCompanyID As String, _
                    ByVal AcStockID As String, _
                    ByVal AcStockUOMID As String, _
                    ByVal AcStockCategoryID As String, _
                    ByVal AcStockBrandID As String, _
                    ByVal AcStockGroupID As String, _
                    ByVal CreateBy As String, _
                    ByVal CreateDate As Date, _
                    ByVal EditBy As String, _
                    ByVal EditDate As Date, _
                    ByVal Stamp As Integer, _
                    ByVal Original_AcINCardVoucherPlanRedeemExcludeStockAsID As String, _
                    ByVal Original_AcINCardVoucherPlanMID As String, _
                    ByVal Original_ItemNo As Integer, _
                    ByVal Original_ItemDisplaySeq As Decimal, _
                    ByVal Original_AcCompanyID As String, _
                    ByVal Original_AcStockID As String, _
                    ByVal Original_AcStockUOMID As String, _
                    ByVal Original_AcStockCategoryID As String, _
                    ByVal Original_AcStockBrandID As String, _
                    ByVal Original_AcStockGroupID As String, _
                    ByVal Original_CreateBy As String, _
                    ByVal Original_CreateDate As Date, _
                    ByVal Original_EditBy As String, _
                    ByVal Original_EditDate As Date, _
                    ByVal Original_Stamp As Integer) As Integer
            ' Arguments 1 to 15 are the new values and go to parameters 0 to 14.
            If (AcINCardVoucherPlanRedeemExcludeStockAsID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcINCardVoucherPlanRedeemExcludeStockAsID")
            Else
                ' This is not a partial update. Every column is rewritten, so a caller changing
                ' one field must pass all the others with their current values.
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(AcINCardVoucherPlanRedeemExcludeStockAsID, String)
            End If
            If (AcINCardVoucherPlanMID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcINCardVoucherPlanMID")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(AcINCardVoucherPlanMID, String)
            End If
            ' Integer and Decimal arguments are always written. Passing 0 sets the column to 0
            ' rather than leaving it as it was.
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(ItemNo, Integer)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(ItemDisplaySeq, Decimal)
            If (AcCompanyID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcCompanyID")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(AcCompanyID, String)
            End If
            If (AcStockID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcStockID")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(AcStockID, String)
            End If
            If (AcStockUOMID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcStockUOMID")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(AcStockUOMID, String)
            End If
            If (AcStockCategoryID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcStockCategoryID")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(AcStockCategoryID, String)
            End If
            If (AcStockBrandID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcStockBrandID")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(AcStockBrandID, String)
            End If
            If (AcStockGroupID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcStockGroupID")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(AcStockGroupID, String)
            End If
            If (CreateBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CreateBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(CreateBy, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(CreateDate, Date)
            If (EditBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EditBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(EditBy, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(EditDate, Date)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Stamp, Integer)
            ' Arguments 16 to 30 are the original values and go to parameters 15 to 29. They are
            ' checked for Nothing the same way.
            If (Original_AcINCardVoucherPlanRedeemExcludeStockAsID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcINCardVoucherPlanRedeemExcludeStockAsID")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_AcINCardVoucherPlanRedeemExcludeStockAsID, String)
            End If
            If (Original_AcINCardVoucherPlanMID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcINCardVoucherPlanMID")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_AcINCardVoucherPlanMID, String)
            End If
            ' Each original value sits 15 positions after its new value. For example, ItemNo is at
            ' index 2 and Original_ItemNo at 17, and Stamp is at 14 and Original_Stamp at 29.
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_ItemNo, Integer)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_ItemDisplaySeq, Decimal)
            If (Original_AcCompanyID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcCompanyID")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_AcCompanyID, String)
            End If
            If (Original_AcStockID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcStockID")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_AcStockID, String)
            End If
            If (Original_AcStockUOMID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcStockUOMID")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_AcStockUOMID, String)
            End If
            If (Original_AcStockCategoryID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcStockCategoryID")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_AcStockCategoryID, String)
            End If
            If (Original_AcStockBrandID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcStockBrandID")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_AcStockBrandID, String)
            End If
            If (Original_AcStockGroupID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcStockGroupID")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_AcStockGroupID, String)
            End If
            If (Original_CreateBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CreateBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_CreateBy, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_CreateDate, Date)
            If (Original_EditBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EditBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_EditBy, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_EditDate, Date)
            ' The original Stamp must match the stored one, or the update affects no row.
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_Stamp, Integer)
            ' Captured before opening, so the connection is closed again only when it was closed
            ' on entry.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try
                ' Returns the rows affected. 0 means the row changed or vanished since it was
                ' read, and this method does not throw for it.
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function

        ''' <summary>
        ''' A 29-argument overload with no new-id argument, because the key is kept as it was.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)>
        Public Overloads Overridable Function Update( _
                    ByVal AcINCardVoucherPlanMID As String, _
                    ByVal ItemNo As Integer, _
                    ByVal ItemDisplaySeq As Decimal, _
                    ByVal AcCompanyID As String, _
                    ByVal AcStockID As String, _
                    ByVal AcStockUOMID As String, _
                    ByVal AcStockCategoryID As String, _
                    ByVal AcStockBrandID As String, _
                    ByVal AcStockGroupID As String, _
                    ByVal CreateBy As String, _
                    ByVal CreateDate As Date, _
                    ByVal EditBy As String, _
                    ByVal EditDate As Date, _
                    ByVal Stamp As Integer, _
                    ByVal Original_AcINCardVoucherPlanRedeemExcludeStockAsID As String, _
                    ByVal Original_AcINCardVoucherPlanMID As String, _
                    ByVal Original_ItemNo As Integer, _
                    ByVal Original_ItemDisplaySeq As Decimal, _
                    ByVal Original_AcCompanyID As String, _
                    ByVal Original_AcStockID As String, _
                    ByVal Original_AcStockUOMID As String, _
                    ByVal Original_AcStockCategoryID As String, _
                    ByVal Original_AcStockBrandID As String, _
                    ByVal Original_AcStockGroupID As String, _
                    ByVal Original_CreateBy As String, _
                    ByVal Original_CreateDate As Date, _
                    ByVal Original_EditBy As String, _
                    ByVal Original_EditDate As Date, _
                    ByVal Original_Stamp As Integer) As Integer
            ' Writes the original key back as the new key, so this overload can change every
            ' column except the row's id. The refreshing SELECT then still finds the row under
            ' that same id. Argument order must match the 30-argument overload exactly, because
            ' every argument is positional.
            Return Me.Update(Original_AcINCardVoucherPlanRedeemExcludeStockAsID, AcINCardVoucherPlanMID, ItemNo, ItemDisplaySeq, AcCompanyID, AcStockID, AcStockUOMID, AcStockCategoryID, AcStockBrandID, AcStockGroupID, CreateBy, CreateDate, EditBy, EditDate, Stamp, Original_AcINCardVoucherPlanRedeemExcludeStockAsID, Original_AcINCardVoucherPlanMID, Original_ItemNo, Original_ItemDisplaySeq, Original_AcCompanyID, Original_AcStockID, Original_AcStockUOMID, Original_AcStockCategoryID, Original_AcStockBrandID, Original_AcStockGroupID, Original_CreateBy, Original_CreateDate, Original_EditBy, Original_EditDate, Original_Stamp)
        End Function
    End Class
End Namespace
