' Defines a typed DataSet with two strongly typed tables whose columns are reached through cached
' DataColumn fields instead of lookups by name. AcDefAccDataTable builds its schema once in
' InitClass: string, decimal and limited-length columns keyed by a unique, non-null DefaultCardId.
' Its constructors, Clone and deserialization then rebind those fields by name through InitVars.
' Rows are created through NewRow, which routes to NewRowFromBuilder so that every row is an
' AcDefAccRow; they are filled in column order by AddAcDefAccRow and found by key with
' FindByDefaultCardId. Base row notifications are re-raised as typed events, and
' GetTypedTableSchema supplies the XML schema used when the table is serialized. AcSmDataTable
' follows the same pattern, exposing each column, the row count and an indexer as typed members.
Partial Public Class FNBDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class AcDefAccDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcDefAccRow)

        ''' <summary>
        ''' Builds a detached row, fills all 36 columns at once, then attaches it. The argument
        ''' order must match the column order created in InitClass, because ItemArray assigns by
        ''' position. For example, Points is the eighth value (index 7) and lands in the Points
        ''' column only because InitClass adds DefaultCardId, the three PwpGrp columns, AllowPoint,
        ''' IsPointExcludeDisc and PointExcludeDiscount before it. The decimal parameters are value
        ''' types, so this overload cannot leave Points, PointAmount or FastPay1 to FastPay6 as
        ''' DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Public Overloads Function AddAcDefAccRow(ByVal DefaultCardId As String, ByVal PwpGrp1 As String, ByVal PwpGrp2 As String, ByVal PwpGrp3 As String, ByVal AllowPoint As String, ByVal IsPointExcludeDisc As String, ByVal PointExcludeDiscount As String, ByVal Points As Decimal, ByVal PointAmount As Decimal, ByVal FastPay1 As Decimal, ByVal FastPay2 As Decimal, ByVal FastPay3 As Decimal, ByVal FastPay4 As Decimal, ByVal FastPay5 As Decimal, ByVal FastPay6 As Decimal, ByVal Card1 As String, ByVal Card2 As String, ByVal Card3 As String, ByVal Card4 As String, ByVal Card5 As String, ByVal Other As String, ByVal Card1PicPath As String, ByVal Card2PicPath As String, ByVal Card3PicPath As String, ByVal Card4PicPath As String, ByVal Card5PicPath As String, ByVal OtherPicPath As String, ByVal Card1Account As String, ByVal Card2Account As String, ByVal Card3Account As String, ByVal Card4Account As String, ByVal Card5Account As String, ByVal OtherAccount As String, ByVal DefaultCardGroup As String, ByVal AcTaxIDServiceChargeSVT As String, ByVal AcTaxIDSupplySST As String) As AcDefAccRow
            ' NewRow goes through NewRowFromBuilder, so the cast to AcDefAccRow cannot fail here.
            Dim rowAcDefAccRow As AcDefAccRow = CType(Me.NewRow, AcDefAccRow)
            Dim columnValuesArray() As Object = New Object() {DefaultCardId, PwpGrp1, PwpGrp2, PwpGrp3, AllowPoint, IsPointExcludeDisc, PointExcludeDiscount, Points, PointAmount, FastPay1, FastPay2, FastPay3, FastPay4, FastPay5, FastPay6, Card1, Card2, Card3, Card4, Card5, Other, Card1PicPath, Card2PicPath, Card3PicPath, Card4PicPath, Card5PicPath, OtherPicPath, Card1Account, Card2Account, Card3Account, Card4Account, Card5Account, OtherAccount, DefaultCardGroup, AcTaxIDServiceChargeSVT, AcTaxIDSupplySST}
            ' Values are checked against each column's type and MaxLength as they are assigned, so
            ' an over-long string such as a 21-character DefaultCardId is rejected before the row
            ' is added.
            rowAcDefAccRow.ItemArray = columnValuesArray
            ' Adding the row is where the primary key is enforced: a DefaultCardId that is null or
            ' already present in the table makes Add throw, and the row stays detached.
            Me.Rows.Add(rowAcDefAccRow)
            Return rowAcDefAccRow
        End Function

        ''' <summary>
        ''' Looks up a row by the primary key declared in InitClass and returns Nothing when no row
        ''' has that DefaultCardId. Rows.Find needs that primary key to exist, so removing the
        ''' isPrimaryKey flag from the unique constraint would make every call throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Public Function FindByDefaultCardId(ByVal DefaultCardId As String) As AcDefAccRow
            Return CType(Me.Rows.Find(New Object() {DefaultCardId}), AcDefAccRow)
        End Function

        ''' <summary>
        ''' Copies the schema but not the rows. The base Clone builds the new instance through
        ''' CreateInstance, but that new instance's typed column fields are not bound yet. InitVars
        ''' binds them to the cloned columns so that the typed accessors on the clone point at its
        ''' own columns rather than at Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AcDefAccDataTable = CType(MyBase.Clone, AcDefAccDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Used by the base Clone and Copy logic, so that the copies they make are
        ''' AcDefAccDataTable rather than a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AcDefAccDataTable()
        End Function

        ''' <summary>
        ''' Rebinds each cached column field to a column that already exists in the table, looking
        ''' it up by name. This is needed after Clone and after deserialization, where the columns
        ''' are restored by the base class instead of being created by InitClass. Each name must
        ''' match the one given in InitClass exactly; a mismatch leaves the field as Nothing and
        ''' breaks only the accessor that uses it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Friend Sub InitVars()
            Me.columnDefaultCardId = MyBase.Columns("DefaultCardId")
            Me.columnPwpGrp1 = MyBase.Columns("PwpGrp1")
            Me.columnPwpGrp2 = MyBase.Columns("PwpGrp2")
            Me.columnPwpGrp3 = MyBase.Columns("PwpGrp3")
            Me.columnAllowPoint = MyBase.Columns("AllowPoint")
            Me.columnIsPointExcludeDisc = MyBase.Columns("IsPointExcludeDisc")
            Me.columnPointExcludeDiscount = MyBase.Columns("PointExcludeDiscount")
            Me.columnPoints = MyBase.Columns("Points")
            Me.columnPointAmount = MyBase.Columns("PointAmount")
            Me.columnFastPay1 = MyBase.Columns("FastPay1")
            Me.columnFastPay2 = MyBase.Columns("FastPay2")
            Me.columnFastPay3 = MyBase.Columns("FastPay3")
            Me.columnFastPay4 = MyBase.Columns("FastPay4")
            Me.columnFastPay5 = MyBase.Columns("FastPay5")
            Me.columnFastPay6 = MyBase.Columns("FastPay6")
            Me.columnCard1 = MyBase.Columns("Card1")
            Me.columnCard2 = MyBase.Columns("Card2")
            Me.columnCard3 = MyBase.Columns("Card3")
            Me.columnCard4 = MyBase.Columns("Card4")
            Me.columnCard5 = MyBase.Columns("Card5")
            Me.columnOther = MyBase.Columns("Other")
            Me.columnCard1PicPath = MyBase.Columns("Card1PicPath")
            Me.columnCard2PicPath = MyBase.Columns("Card2PicPath")
            Me.columnCard3PicPath = MyBase.Columns("Card3PicPath")
            Me.columnCard4PicPath = MyBase.Columns("Card4PicPath")
            Me.columnCard5PicPath = MyBase.Columns("Card5PicPath")
            Me.columnOtherPicPath = MyBase.Columns("OtherPicPath")
            Me.columnCard1Account = MyBase.Columns("Card1Account")
            Me.columnCard2Account = MyBase.Columns("Card2Account")
            Me.columnCard3Account = MyBase.Columns("Card3Account")
            Me.columnCard4Account = MyBase.Columns("Card4Account")
            Me.columnCard5Account = MyBase.Columns("Card5Account")
            Me.columnOtherAccount = MyBase.Columns("OtherAccount")
            Me.columnDefaultCardGroup = MyBase.Columns("DefaultCardGroup")
            Me.columnAcTaxIDServiceChargeSVT = MyBase.Columns("AcTaxIDServiceChargeSVT")
            Me.columnAcTaxIDSupplySST = MyBase.Columns("AcTaxIDSupplySST")
        End Sub

        ''' <summary>
        ''' Creates the table's schema from scratch. The order of the Columns.Add calls fixes each
        ''' column's ordinal, which AddAcDefAccRow and any ItemArray use rely on: 0 for
        ''' DefaultCardId, 9 to 14 for FastPay1 to FastPay6, and 35 for AcTaxIDSupplySST. Adding,
        ''' removing or reordering a column here requires the same change to AddAcDefAccRow's
        ''' parameter list and array.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Private Sub InitClass()
            Me.columnDefaultCardId = New Global.System.Data.DataColumn("DefaultCardId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultCardId)
            Me.columnPwpGrp1 = New Global.System.Data.DataColumn("PwpGrp1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPwpGrp1)
            Me.columnPwpGrp2 = New Global.System.Data.DataColumn("PwpGrp2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPwpGrp2)
            Me.columnPwpGrp3 = New Global.System.Data.DataColumn("PwpGrp3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPwpGrp3)
            Me.columnAllowPoint = New Global.System.Data.DataColumn("AllowPoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowPoint)
            Me.columnIsPointExcludeDisc = New Global.System.Data.DataColumn("IsPointExcludeDisc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsPointExcludeDisc)
            Me.columnPointExcludeDiscount = New Global.System.Data.DataColumn("PointExcludeDiscount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPointExcludeDiscount)
            Me.columnPoints = New Global.System.Data.DataColumn("Points", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoints)
            Me.columnPointAmount = New Global.System.Data.DataColumn("PointAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPointAmount)
            Me.columnFastPay1 = New Global.System.Data.DataColumn("FastPay1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFastPay1)
            Me.columnFastPay2 = New Global.System.Data.DataColumn("FastPay2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFastPay2)
            Me.columnFastPay3 = New Global.System.Data.DataColumn("FastPay3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFastPay3)
            Me.columnFastPay4 = New Global.System.Data.DataColumn("FastPay4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFastPay4)
            Me.columnFastPay5 = New Global.System.Data.DataColumn("FastPay5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFastPay5)
            Me.columnFastPay6 = New Global.System.Data.DataColumn("FastPay6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFastPay6)
            Me.columnCard1 = New Global.System.Data.DataColumn("Card1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCard1)
            Me.columnCard2 = New Global.System.Data.DataColumn("Card2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCard2)
            Me.columnCard3 = New Global.System.Data.DataColumn("Card3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCard3)
            Me.columnCard4 = New Global.System.Data.DataColumn("Card4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCard4)
            Me.columnCard5 = New Global.System.Data.DataColumn("Card5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCard5)
            Me.columnOther = New Global.System.Data.DataColumn("Other", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOther)
            Me.columnCard1PicPath = New Global.System.Data.DataColumn("Card1PicPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCard1PicPath)
            Me.columnCard2PicPath = New Global.System.Data.DataColumn("Card2PicPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCard2PicPath)
            Me.columnCard3PicPath = New Global.System.Data.DataColumn("Card3PicPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCard3PicPath)
            Me.columnCard4PicPath = New Global.System.Data.DataColumn("Card4PicPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCard4PicPath)
            Me.columnCard5PicPath = New Global.System.Data.DataColumn("Card5PicPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCard5PicPath)
            Me.columnOtherPicPath = New Global.System.Data.DataColumn("OtherPicPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherPicPath)
            Me.columnCard1Account = New Global.System.Data.DataColumn("Card1Account", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCard1Account)
            Me.columnCard2Account = New Global.System.Data.DataColumn("Card2Account", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCard2Account)
            Me.columnCard3Account = New Global.System.Data.DataColumn("Card3Account", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCard3Account)
            Me.columnCard4Account = New Global.System.Data.DataColumn("Card4Account", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCard4Account)
            Me.columnCard5Account = New Global.System.Data.DataColumn("Card5Account", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCard5Account)
            Me.columnOtherAccount = New Global.System.Data.DataColumn("OtherAccount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherAccount)
            Me.columnDefaultCardGroup = New Global.System.Data.DataColumn("DefaultCardGroup", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultCardGroup)
            Me.columnAcTaxIDServiceChargeSVT = New Global.System.Data.DataColumn("AcTaxIDServiceChargeSVT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTaxIDServiceChargeSVT)
            Me.columnAcTaxIDSupplySST = New Global.System.Data.DataColumn("AcTaxIDSupplySST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcTaxIDSupplySST)
            ' Passing True makes this unique constraint the table's primary key, which is what
            ' lets FindByDefaultCardId call Rows.Find.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDefaultCardId}, True))
            ' Null keys are rejected when a row is added, so each stored row has a usable
            ' DefaultCardId.
            Me.columnDefaultCardId.AllowDBNull = False
            Me.columnDefaultCardId.Unique = True
            Me.columnDefaultCardId.MaxLength = 20
            Me.columnPwpGrp1.MaxLength = 10
            Me.columnPwpGrp2.MaxLength = 10
            Me.columnPwpGrp3.MaxLength = 10
            ' A newly created row starts with AllowPoint set to the one-character "N", which fits
            ' the MaxLength of 1 set on the next line. IsPointExcludeDisc below starts the same
            ' way.
            Me.columnAllowPoint.DefaultValue = CType("N", Object)
            Me.columnAllowPoint.MaxLength = 1
            Me.columnIsPointExcludeDisc.DefaultValue = CType("N", Object)
            Me.columnIsPointExcludeDisc.MaxLength = 1
            Me.columnPointExcludeDiscount.MaxLength = 1
            Me.columnCard1.MaxLength = 100
            Me.columnCard2.MaxLength = 100
            Me.columnCard3.MaxLength = 100
            Me.columnCard4.MaxLength = 100
            Me.columnCard5.MaxLength = 100
            Me.columnOther.MaxLength = 20
            Me.columnCard1PicPath.MaxLength = 150
            Me.columnCard2PicPath.MaxLength = 150
            Me.columnCard3PicPath.MaxLength = 150
            Me.columnCard4PicPath.MaxLength = 150
            Me.columnCard5PicPath.MaxLength = 150
            Me.columnOtherPicPath.MaxLength = 150
            Me.columnCard1Account.MaxLength = 10
            Me.columnCard2Account.MaxLength = 10
            Me.columnCard3Account.MaxLength = 10
            Me.columnCard4Account.MaxLength = 10
            Me.columnCard5Account.MaxLength = 10
            Me.columnOtherAccount.MaxLength = 10
            Me.columnDefaultCardGroup.MaxLength = 20
            ' Both tax ID columns default to an empty string rather than DBNull, so a row created
            ' with NewRow and never given these values still holds a string here.
            Me.columnAcTaxIDServiceChargeSVT.DefaultValue = CType("", Object)
            Me.columnAcTaxIDServiceChargeSVT.MaxLength = 20
            Me.columnAcTaxIDSupplySST.DefaultValue = CType("", Object)
            Me.columnAcTaxIDSupplySST.MaxLength = 20
        End Sub

        ''' <summary>
        ''' Returns a detached row with the column defaults already applied. It is not part of the
        ''' table until it is passed to Rows.Add, where key and null checks run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Public Function NewAcDefAccRow() As AcDefAccRow
            Return CType(Me.NewRow, AcDefAccRow)
        End Function

        ''' <summary>
        ''' Called by NewRow. Returning the typed row here is what makes every row in this table an
        ''' AcDefAccRow, including rows created during loading, merging or cloning.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AcDefAccRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base table which row class to use.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AcDefAccRow)
        End Function

        ''' <summary>
        ''' Lets the base class notify its own RowChanged handlers first, then raises the typed
        ''' event with the same row and action. Handlers of the typed event therefore see the change
        ''' only after the untyped listeners have run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AcDefAccRowChanged(Me, New AcDefAccRowChangeEvent(CType(e.Row, AcDefAccRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before a change is committed. The typed event carries the row cast to AcDefAccRow
        ''' together with the pending action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AcDefAccRowChanging(Me, New AcDefAccRowChangeEvent(CType(e.Row, AcDefAccRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised after a row has been marked deleted. Reading that row's current values in a
        ''' handler fails, because a deleted row has no current version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AcDefAccRowDeleted(Me, New AcDefAccRowChangeEvent(CType(e.Row, AcDefAccRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the deletion takes effect, while the row's values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AcDefAccRowDeleting(Me, New AcDefAccRowChangeEvent(CType(e.Row, AcDefAccRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove deletes the row and accepts the change at once. Unlike calling Delete on the
        ''' row, this leaves no deleted row behind for a later database update to act on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Public Sub RemoveAcDefAccRow(ByVal row As AcDefAccRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Describes the table for XML schema providers. The returned type allows any number of
        ''' elements from the XML Schema namespace and one element from the diffgram namespace. Two
        ''' fixed attributes tie it to this dataset's namespace and to this table's type name. As a
        ''' side effect, it makes sure the full dataset schema is present in xs without adding a
        ''' second identical copy.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As FNBDataSet = New FNBDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' In the schema object model, Decimal.MaxValue stands for an unbounded maxOccurs.
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates matching content only when a schema for it is known, and
            ' otherwise lets it through.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AcDefAccDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The dataset's own schema is what gets registered in xs. The complex type built above
            ' only points into it through the namespace attribute.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If the set already has schemas for this target namespace, each one is serialized and
            ' compared byte for byte with the dataset schema. A match returns early so that the
            ' same schema is not added twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for each candidate schema, so it is truncated first.
                        ' Without this, a schema's bytes would be appended to the previous one's
                        ' and the lengths would not compare.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas whose serialized lengths differ are skipped without a byte
                        ' comparison. For example, lengths of 4000 and 4012 are never read.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            ' Reads both streams in step while their bytes agree. Reaching the end
                            ' of s1 is taken as a match, and the type is returned without changing
                            ' xs.
                            Do While ((s1.Position <> s1.Length) AndAlso (s1.ReadByte = s2.ReadByte))
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                    Loop
                Finally
                    ' Runs on both the early return and normal completion, so both memory streams
                    ' are closed on every path out of the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when no schema for the namespace was present, or none of those present
            ' compared equal to the dataset schema.
            xs.Add(dsSchema)
            Return type
        End Function

        Private Sub AcDefAccDataTable_AcDefAccRowChanging(ByVal sender As System.Object, ByVal e As AcDefAccRowChangeEvent)

        End Sub

    End Class

    <Global.System.Serializable(), Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>
    Partial Public Class AcSmDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcSmRow)

        ''' <summary>
        ''' Each column field caches a reference to one column, so the typed properties and row
        ''' accessors avoid lookups by string. These fields are filled when the columns are built,
        ''' or rebound by name through InitVars after deserialization.
        ''' </summary>
        Private columnCode As Global.System.Data.DataColumn

        Private columnName As Global.System.Data.DataColumn

        Private columnCommission As Global.System.Data.DataColumn

        Private columnCreateBy As Global.System.Data.DataColumn

        Private columnCreateDate As Global.System.Data.DataColumn

        Private columnEditBy As Global.System.Data.DataColumn

        Private columnEditDate As Global.System.Data.DataColumn

        Private columnIsNew As Global.System.Data.DataColumn

        Private columnActive As Global.System.Data.DataColumn

        ''' <summary>
        ''' Names the table and builds its columns. BeginInit and EndInit bracket InitClass so that
        ''' settings which depend on other columns, such as constraints, are applied once after all
        ''' the columns exist.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Public Sub New()
            MyBase.New()
            Me.TableName = "AcSm"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Copies only table-level settings from another table, not its columns or rows.
        ''' CaseSensitive, Locale and Namespace are copied only when they differ from the source's
        ''' DataSet; a table left at those defaults keeps inheriting them from whichever DataSet it
        ''' joins. The source table must belong to a DataSet, since its DataSet is read directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Used during binary deserialization. The base constructor restores the columns and rows,
        ''' and InitVars then points the cached fields at those restored columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        ''' <summary>
        ''' Each column property returns the field bound by InitClass or InitVars. It returns
        ''' Nothing only if that binding has not run or did not find the column by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Public ReadOnly Property CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Public ReadOnly Property CommissionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommission
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Public ReadOnly Property CreateByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateBy
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Public ReadOnly Property CreateDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Public ReadOnly Property EditByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditBy
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Public ReadOnly Property EditDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Public ReadOnly Property IsNewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsNew
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Public ReadOnly Property ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActive
            End Get
        End Property

        ''' <summary>
        ''' Browsable(False) keeps this row count out of designer property grids. The value is read
        ''' live from Rows on every call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"), Global.System.ComponentModel.Browsable(False)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes by position in Rows, not by key. An index outside 0 to Count - 1 throws, and the
        ''' cast holds because every row is created as an AcSmRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Public Default ReadOnly Property Item(ByVal index As Integer) As AcSmRow
            Get
                Return CType(Me.Rows(index), AcSmRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed counterparts of the base RowChanging and RowChanged events, so handlers receive
        ''' the row as AcSmRow instead of a plain DataRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Public Event AcSmRowChanging As AcSmRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>
        Public Event AcSmRowChanged As AcSmRowChangeEventHandler

    End Class
End Class
