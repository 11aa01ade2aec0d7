Imports System.Globalization
Imports System.Text.RegularExpressions

''' <summary>
''' SQL text with @Name#t markers (t: s text, n number, d date, t date and time). SetParameter gives
''' a marker its value, GenerateScript puts the values into the text, and the Execute methods run it
''' on the back-office server through SmartConnectionLib, once SmartIMSSocket has logged in.
''' </summary>
Public Class SmartCommand
    Private Shared ReadOnly Marker As New Regex("@(\w+)#([A-Za-z])")
    Private FSQL As String
    Private ReadOnly FTypes As New Dictionary(Of String, Char)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly FValues As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

    Public Sub New()
        Me.New(String.Empty)
    End Sub

    Public Sub New(ByVal sSQL As String)
        SQL = sSQL
    End Sub

    Public Property SQL As String
        Get
            Return FSQL
        End Get
        Set(value As String)
            FSQL = value
            FTypes.Clear()
            FValues.Clear()
            For Each m As Match In Marker.Matches(value)
                FTypes(m.Groups(1).Value) = m.Groups(2).Value(0)
            Next
        End Set
    End Property

    Public Sub SetCommand(ByVal sSQL As String)
        SQL = sSQL
    End Sub

    ''' <summary>With ReplaceQuote, quotes in a text value are doubled and the value is quoted;
    ''' without it the text goes in as it is.</summary>
    Public Sub SetParameter(ByVal ParamName As String, ByVal ParamValue As Object, Optional ByVal ReplaceQuote As Boolean = True)
        If Not FTypes.ContainsKey(ParamName) Then
            Throw New ArgumentException(String.Format("Parameter {0} is not exists in the command", ParamName))
        End If
        Select Case Char.ToLower(FTypes(ParamName))
            Case "n"c
                FValues(ParamName) = If(TypeOf ParamValue Is String,
                    Decimal.Parse(CStr(ParamValue).Trim(), NumberStyles.Float, CultureInfo.InvariantCulture),
                    CDec(ParamValue)).ToString(CultureInfo.InvariantCulture)
            Case "d"c
                FValues(ParamName) = String.Format("'{0}'", CDate(ParamValue).ToString("yyyy-MM-dd"))
            Case "t"c
                FValues(ParamName) = String.Format("'{0}'", CDate(ParamValue).ToString("yyyy-MM-dd HH:mm:ss"))
            Case Else
                Dim sValue As String = Convert.ToString(ParamValue)
                FValues(ParamName) = If(ReplaceQuote, String.Format("'{0}'", sValue.Replace("'", "''")), sValue)
        End Select
    End Sub

    ''' <summary>sqlstr with each marker that has a value replaced by it; other markers stay.</summary>
    Public Function GenerateScript(ByVal sqlstr As String) As String
        Return Marker.Replace(sqlstr, Function(m) If(FValues.ContainsKey(m.Groups(1).Value), FValues(m.Groups(1).Value), m.Value))
    End Function

    Public Function ExecuteDataTable(ByRef eRsc As SmartAccErrMsgList) As DataTable
        Return SmartConnectionLib.Instance.DBGetTableFromSQL("SQLResult", GenerateScript(SQL), eRsc)
    End Function

    Public Function ExecuteNonQueryCommand(ByRef eRsc As SmartAccErrMsgList) As Integer
        Return SmartConnectionLib.Instance.DBExecuteSQL(GenerateScript(SQL), eRsc)
    End Function
End Class
