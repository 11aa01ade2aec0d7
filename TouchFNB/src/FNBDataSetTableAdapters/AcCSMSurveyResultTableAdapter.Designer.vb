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
    Public Class AcCSMSurveyResultTableAdapter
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
            tableMapping.DataSetTable = "AcCSMSurveyResult"
            tableMapping.ColumnMappings.Add("DocumentNo", "DocumentNo")
            tableMapping.ColumnMappings.Add("ItemNo", "ItemNo")
            tableMapping.ColumnMappings.Add("AcSurveyCampaignID", "AcSurveyCampaignID")
            tableMapping.ColumnMappings.Add("AcSurveyTemplateMID", "AcSurveyTemplateMID")
            tableMapping.ColumnMappings.Add("AcSurveyQuestionID", "AcSurveyQuestionID")
            tableMapping.ColumnMappings.Add("AcSurveyAnswerID", "AcSurveyAnswerID")
            tableMapping.ColumnMappings.Add("SurveyQuestion", "SurveyQuestion")
            tableMapping.ColumnMappings.Add("SurveyAnswer", "SurveyAnswer")
            tableMapping.ColumnMappings.Add("SurveyStartDate", "SurveyStartDate")
            tableMapping.ColumnMappings.Add("SurveyEndDate", "SurveyEndDate")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [AcCSMSurveyResult] WHERE (([DocumentNo] = @Original_DocumentNo) AND ("& _ 
                "[ItemNo] = @Original_ItemNo) AND ([AcSurveyCampaignID] = @Original_AcSurveyCampa"& _ 
                "ignID) AND ([AcSurveyTemplateMID] = @Original_AcSurveyTemplateMID) AND ([AcSurve"& _ 
                "yQuestionID] = @Original_AcSurveyQuestionID) AND ([AcSurveyAnswerID] = @Original"& _ 
                "_AcSurveyAnswerID) AND ([SurveyStartDate] = @Original_SurveyStartDate) AND ([Sur"& _ 
                "veyEndDate] = @Original_SurveyEndDate))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DocumentNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcSurveyCampaignID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcSurveyCampaignID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcSurveyTemplateMID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcSurveyTemplateMID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcSurveyQuestionID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcSurveyQuestionID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcSurveyAnswerID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcSurveyAnswerID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SurveyStartDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SurveyStartDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SurveyEndDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SurveyEndDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [AcCSMSurveyResult] ([DocumentNo], [ItemNo], [AcSurveyCampaignID], [A"& _ 
                "cSurveyTemplateMID], [AcSurveyQuestionID], [AcSurveyAnswerID], [SurveyQuestion],"& _ 
                " [SurveyAnswer], [SurveyStartDate], [SurveyEndDate]) VALUES (@DocumentNo, @ItemNo"& _ 
                ", @AcSurveyCampaignID, @AcSurveyTemplateMID, @AcSurveyQuestionID, @AcSurveyAnswe"& _ 
                "rID, @SurveyQuestion, @SurveyAnswer, @SurveyStartDate, @SurveyEndDate);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT DocumentNo, ItemNo, AcSurveyCampaignI"& _ 
                "D, AcSurveyTemplateMID, AcSurveyQuestionID, AcSurveyAnswerID, SurveyQuestion, Su"& _ 
                "rveyAnswer, SurveyStartDate, SurveyEndDate FROM AcCSMSurveyResult WHERE (Documen"& _ 
                "tNo = @DocumentNo) AND (ItemNo = @ItemNo)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocumentNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcSurveyCampaignID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcSurveyCampaignID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcSurveyTemplateMID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcSurveyTemplateMID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcSurveyQuestionID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcSurveyQuestionID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcSurveyAnswerID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcSurveyAnswerID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SurveyQuestion", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SurveyQuestion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SurveyAnswer", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SurveyAnswer", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SurveyStartDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SurveyStartDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SurveyEndDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SurveyEndDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [AcCSMSurveyResult] SET [DocumentNo] = @DocumentNo, [ItemNo] = @ItemNo, [A"& _ 
                "cSurveyCampaignID] = @AcSurveyCampaignID, [AcSurveyTemplateMID] = @AcSurveyTempl"& _ 
                "ateMID, [AcSurveyQuestionID] = @AcSurveyQuestionID, [AcSurveyAnswerID] = @AcSurv"& _ 
                "eyAnswerID, [SurveyQuestion] = @SurveyQuestion, [SurveyAnswer] = @SurveyAnswer, "& _ 
                "[SurveyStartDate] = @SurveyStartDate, [SurveyEndDate] = @SurveyEndDate WHERE (([D"& _ 
                "ocumentNo] = @Original_DocumentNo) AND ([ItemNo] = @Original_ItemNo) AND ([AcSurv"& _ 
                "eyCampaignID] = @Original_AcSurveyCampaignID) AND ([AcSurveyTemplateMID] = @Origi"& _ 
                "nal_AcSurveyTemplateMID) AND ([AcSurveyQuestionID] = @Original_AcSurveyQuestionID"& _ 
                ") AND ([AcSurveyAnswerID] = @Original_AcSurveyAnswerID) AND ([SurveyStartDate] = "& _ 
                "@Original_SurveyStartDate) AND ([SurveyEndDate] = @Original_SurveyEndDate));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Do"& _ 
                "cumentNo, ItemNo, AcSurveyCampaignID, AcSurveyTemplateMID, AcSurveyQuestionID, A"& _ 
                "cSurveyAnswerID, SurveyQuestion, SurveyAnswer, SurveyStartDate, SurveyEndDate FR"& _ 
                "OM AcCSMSurveyResult WHERE (DocumentNo = @DocumentNo) AND (ItemNo = @ItemNo)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocumentNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcSurveyCampaignID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcSurveyCampaignID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcSurveyTemplateMID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcSurveyTemplateMID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcSurveyQuestionID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcSurveyQuestionID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcSurveyAnswerID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcSurveyAnswerID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SurveyQuestion", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SurveyQuestion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SurveyAnswer", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SurveyAnswer", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SurveyStartDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SurveyStartDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SurveyEndDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SurveyEndDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DocumentNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcSurveyCampaignID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcSurveyCampaignID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcSurveyTemplateMID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcSurveyTemplateMID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcSurveyQuestionID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcSurveyQuestionID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AcSurveyAnswerID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcSurveyAnswerID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SurveyStartDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SurveyStartDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SurveyEndDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SurveyEndDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        DocumentNo, ItemNo, AcSurveyCampaignID, AcSurveyTemplateMID, AcSu"& _ 
                "rveyQuestionID, AcSurveyAnswerID, SurveyQuestion, SurveyAnswer, SurveyStartDate,"& _ 
                " SurveyEndDate"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            AcCSMSurveyResult"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As FNBDataSet.AcCSMSurveyResultDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As FNBDataSet.AcCSMSurveyResultDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As FNBDataSet.AcCSMSurveyResultDataTable = New FNBDataSet.AcCSMSurveyResultDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As FNBDataSet.AcCSMSurveyResultDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As FNBDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "AcCSMSurveyResult")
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
        Public Overloads Overridable Function Delete(ByVal Original_DocumentNo As String, ByVal Original_ItemNo As Integer, ByVal Original_AcSurveyCampaignID As String, ByVal Original_AcSurveyTemplateMID As String, ByVal Original_AcSurveyQuestionID As String, ByVal Original_AcSurveyAnswerID As String, ByVal Original_SurveyStartDate As Date, ByVal Original_SurveyEndDate As Date) As Integer
            If (Original_DocumentNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DocumentNo")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_DocumentNo,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_ItemNo,Integer)
            If (Original_AcSurveyCampaignID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcSurveyCampaignID")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_AcSurveyCampaignID,String)
            End If
            If (Original_AcSurveyTemplateMID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcSurveyTemplateMID")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_AcSurveyTemplateMID,String)
            End If
            If (Original_AcSurveyQuestionID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcSurveyQuestionID")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_AcSurveyQuestionID,String)
            End If
            If (Original_AcSurveyAnswerID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcSurveyAnswerID")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_AcSurveyAnswerID,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_SurveyStartDate,Date)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_SurveyEndDate,Date)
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
        Public Overloads Overridable Function Insert(ByVal DocumentNo As String, ByVal ItemNo As Integer, ByVal AcSurveyCampaignID As String, ByVal AcSurveyTemplateMID As String, ByVal AcSurveyQuestionID As String, ByVal AcSurveyAnswerID As String, ByVal SurveyQuestion As String, ByVal SurveyAnswer As String, ByVal SurveyStartDate As Date, ByVal SurveyEndDate As Date) As Integer
            If (DocumentNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DocumentNo")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(DocumentNo,String)
            End If
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(ItemNo,Integer)
            If (AcSurveyCampaignID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcSurveyCampaignID")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(AcSurveyCampaignID,String)
            End If
            If (AcSurveyTemplateMID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcSurveyTemplateMID")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(AcSurveyTemplateMID,String)
            End If
            If (AcSurveyQuestionID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcSurveyQuestionID")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(AcSurveyQuestionID,String)
            End If
            If (AcSurveyAnswerID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcSurveyAnswerID")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(AcSurveyAnswerID,String)
            End If
            If (SurveyQuestion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SurveyQuestion")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(SurveyQuestion,String)
            End If
            If (SurveyAnswer Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SurveyAnswer")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(SurveyAnswer,String)
            End If
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(SurveyStartDate,Date)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(SurveyEndDate,Date)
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
        Public Overloads Overridable Function Update(ByVal DocumentNo As String, ByVal ItemNo As Integer, ByVal AcSurveyCampaignID As String, ByVal AcSurveyTemplateMID As String, ByVal AcSurveyQuestionID As String, ByVal AcSurveyAnswerID As String, ByVal SurveyQuestion As String, ByVal SurveyAnswer As String, ByVal SurveyStartDate As Date, ByVal SurveyEndDate As Date, ByVal Original_DocumentNo As String, ByVal Original_ItemNo As Integer, ByVal Original_AcSurveyCampaignID As String, ByVal Original_AcSurveyTemplateMID As String, ByVal Original_AcSurveyQuestionID As String, ByVal Original_AcSurveyAnswerID As String, ByVal Original_SurveyStartDate As Date, ByVal Original_SurveyEndDate As Date) As Integer
            If (DocumentNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DocumentNo")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(DocumentNo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(ItemNo,Integer)
            If (AcSurveyCampaignID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcSurveyCampaignID")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(AcSurveyCampaignID,String)
            End If
            If (AcSurveyTemplateMID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcSurveyTemplateMID")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(AcSurveyTemplateMID,String)
            End If
            If (AcSurveyQuestionID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcSurveyQuestionID")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(AcSurveyQuestionID,String)
            End If
            If (AcSurveyAnswerID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AcSurveyAnswerID")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(AcSurveyAnswerID,String)
            End If
            If (SurveyQuestion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SurveyQuestion")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(SurveyQuestion,String)
            End If
            If (SurveyAnswer Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SurveyAnswer")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(SurveyAnswer,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(SurveyStartDate,Date)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(SurveyEndDate,Date)
            If (Original_DocumentNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DocumentNo")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_DocumentNo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_ItemNo,Integer)
            If (Original_AcSurveyCampaignID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcSurveyCampaignID")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_AcSurveyCampaignID,String)
            End If
            If (Original_AcSurveyTemplateMID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcSurveyTemplateMID")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_AcSurveyTemplateMID,String)
            End If
            If (Original_AcSurveyQuestionID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcSurveyQuestionID")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_AcSurveyQuestionID,String)
            End If
            If (Original_AcSurveyAnswerID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcSurveyAnswerID")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_AcSurveyAnswerID,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_SurveyStartDate,Date)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_SurveyEndDate,Date)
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
        Public Overloads Overridable Function Update(ByVal AcSurveyCampaignID As String, ByVal AcSurveyTemplateMID As String, ByVal AcSurveyQuestionID As String, ByVal AcSurveyAnswerID As String, ByVal SurveyQuestion As String, ByVal SurveyAnswer As String, ByVal SurveyStartDate As Date, ByVal SurveyEndDate As Date, ByVal Original_DocumentNo As String, ByVal Original_ItemNo As Integer, ByVal Original_AcSurveyCampaignID As String, ByVal Original_AcSurveyTemplateMID As String, ByVal Original_AcSurveyQuestionID As String, ByVal Original_AcSurveyAnswerID As String, ByVal Original_SurveyStartDate As Date, ByVal Original_SurveyEndDate As Date) As Integer
            Return Me.Update(Original_DocumentNo, Original_ItemNo, AcSurveyCampaignID, AcSurveyTemplateMID, AcSurveyQuestionID, AcSurveyAnswerID, SurveyQuestion, SurveyAnswer, SurveyStartDate, SurveyEndDate, Original_DocumentNo, Original_ItemNo, Original_AcSurveyCampaignID, Original_AcSurveyTemplateMID, Original_AcSurveyQuestionID, Original_AcSurveyAnswerID, Original_SurveyStartDate, Original_SurveyEndDate)
        End Function
    End Class
    
End Namespace
