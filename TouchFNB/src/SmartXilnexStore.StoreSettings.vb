''' <summary>
''' Holds one store's identity, company link, active flag and API connection settings, filled either
''' with defaults or by copying same-named columns from a DataRow.
''' </summary>
Public Class SmartXilnexStore

#Region "Variable"

    Public Property AcXilnexStoreID As String
    Public Property AcXilnexStoreDesc As String
    Public Property AcCompanyID As String
    ''' <summary>
    ''' Kept as a string flag rather than a Boolean; new instances start at "Y".
    ''' </summary>
    Public Property IsActive As String

    Public Property XilnexAPIUrl As String
    Public Property XilnexAPIKeyAppID As String
    Public Property XilnexAPIKeyToken As String
    Public Property XilnexAPIKeyAuth As String
    Public Property XilnexAPIKeyIdempotencyKey As String

#End Region

#Region "Constructor"

    ''' <summary>
    ''' Leaves every identifier and key empty, so callers must set the keys before the API settings
    ''' are usable.
    ''' </summary>
    Public Sub New()
        AcXilnexStoreID = String.Empty
        AcXilnexStoreDesc = String.Empty
        AcCompanyID = String.Empty
        IsActive = "Y"

        XilnexAPIUrl = "https://api.xilnex.com/logic/v2"
        XilnexAPIKeyAppID = String.Empty
        XilnexAPIKeyToken = String.Empty
        XilnexAPIKeyAuth = String.Empty
        XilnexAPIKeyIdempotencyKey = String.Empty
    End Sub

    ''' <summary>
    ''' Item throws if a named column is absent; a DBNull value becomes an empty string, so an empty
    ''' URL column does not fall back to the default.
    ''' </summary>
    Public Sub New(ByVal oRow As DataRow)
        AcXilnexStoreID = oRow.Item("AcXilnexStoreID").ToString
        AcXilnexStoreDesc = oRow.Item("AcXilnexStoreDesc").ToString
        AcCompanyID = oRow.Item("AcCompanyID").ToString
        IsActive = oRow.Item("IsActive").ToString

        XilnexAPIUrl = oRow.Item("XilnexAPIUrl").ToString
        XilnexAPIKeyAppID = oRow.Item("XilnexAPIKeyAppID").ToString
        XilnexAPIKeyToken = oRow.Item("XilnexAPIKeyToken").ToString
        XilnexAPIKeyAuth = oRow.Item("XilnexAPIKeyAuth").ToString
        XilnexAPIKeyIdempotencyKey = oRow.Item("XilnexAPIKeyIdempotencyKey").ToString
    End Sub

#End Region

End Class
