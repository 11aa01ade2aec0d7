Imports System
Imports System.Data
Imports System.Globalization
Public Class SmartPOSCommand
    ''' <summary>
    ''' Master table exposed through DtMaster; nothing in this class reads or fills it.
    ''' </summary>
    Private FDtMaster As DataTable
    ''' <summary>
    ''' One row per placeholder found in SQL, holding its name, its one-character type and, once
    ''' SetParameter runs, the text to substitute.
    ''' </summary>
    Private FDtParameter As DataTable
    Private FSQL As String
    ''' <summary>
    ''' Working copy of the script that Replace edits in place during GenerateScript.
    ''' </summary>
    Private FGeneratedScript As String
    Private FStartChar As Char
    Private FEndChar As Char

    Public Property DtMaster As DataTable '--return master table what command asked for
        Get
            Return FDtMaster
        End Get
        Set(value As DataTable)
            FDtMaster = value
        End Set
    End Property
    ''' <summary>
    ''' Setting SQL clears every parsed row, including values already assigned, and reparses, so the
    ''' order is: set SQL, then call SetParameter, then execute.
    ''' </summary>
    Public Property SQL As String
        Set(value As String)
            FSQL = value
            ''remove previous parsed parameters
            DtParameter.Rows.Clear()
            'parse all the parameters
            ParseParameters(SQL, StartChar, EndChar)
        End Set
        Get
            Return FSQL
        End Get
    End Property
    Private Property GeneratedScript As String
        Set(value As String)
            FGeneratedScript = value
        End Set
        Get
            Return FGeneratedScript
        End Get
    End Property
    Public Property DtParameter As DataTable
        Get
            Return FDtParameter
        End Get
        Set(value As DataTable)
            FDtParameter = value
        End Set
    End Property
    ''' <summary>
    ''' Changing StartChar or EndChar does not reparse; SQL must be assigned again afterwards for
    ''' the new characters to take effect.
    ''' </summary>
    Public Property StartChar As Char
        Get
            Return FStartChar
        End Get
        Set(value As Char)
            FStartChar = value
        End Set
    End Property
    Public Property EndChar As Char
        Get
            Return FEndChar
        End Get
        Set(value As Char)
            FEndChar = value
        End Set
    End Property

    ''Define the properties of command object

    ''' <summary>An empty command; its SQL is set afterwards.</summary>
    Public Sub New()
        Me.New("")
    End Sub

    Public Sub New(ByVal sSql As String)
        ' The delimiters and the parameter table must exist before SQL is assigned, because the
        ' SQL setter clears the table and parses with these characters.
        StartChar = "@"c
        EndChar = "#"c
        ''Define command parameter structure
        DtParameter = New DataTable("sqlParameter")
        ' Value is stored as a string and stays null until SetParameter assigns it; Replace skips
        ' rows whose Value is null.
        With DtParameter
            .Columns.Add("ParameterName", GetType(String))
            .Columns.Add("Type", GetType(Char))
            .Columns.Add("Value", GetType(String))
        End With
        SQL = sSql
    End Sub

    Private Sub ParseParameters(ByVal SqlString As String, ByVal startChar As Char, ByVal endChar As Char)
        Dim sParameter As String = ""
        Dim iLen = SqlString.Length
        Try
            For i As Integer = 0 To iLen - 1
                Dim sChar As String = SqlString.Substring(i, 1)
                If SqlString.Substring(i, 1) = startChar Then
                    Dim startCharPos = i
                    Dim endCharPos = -1
                    Dim parameterType As Char
                    For j = i + 1 To iLen - 1
                        If SqlString.Substring(j, 1) = startChar Then
                            'found another start char
                            Exit For
                        ElseIf SqlString.Substring(j, 1) = endChar Then
                            endCharPos = j
                            parameterType = SqlString.Substring(j + 1, 1)
                            Exit For
                        End If
                    Next
                    If endCharPos <> -1 Then
                        ' For "@Id#n" at position 0, endCharPos is 3, so the name is the 2
                        ' characters "Id" and the type is "n".
                        sParameter = SqlString.Substring(startCharPos + 1, endCharPos - (startCharPos + 1))
                        SetParameterName(sParameter, parameterType)
                    End If

                End If
            Next

        Catch ex As Exception

            MessageBox.Show("Exception with message: " & ex.Message, "Command Error ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    Private Sub SetParameterName(parameterName As String, parameterType As Char)

        Try

            ' Each occurrence gets its own row, so a name used twice in the SQL yields two rows
            ' with the same name.
            Dim parameterRow As DataRow = DtParameter.NewRow()
            parameterRow("ParameterName") = parameterName
            parameterRow("Type") = parameterType
            DtParameter.Rows.Add(parameterRow)

        Catch ex As Exception
            MessageBox.Show("Exception with message: " & ex.Message, "Command Error ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Substitutes at most one placeholder occurrence per call. GenerateScript calls this once per
    ''' parameter row, so a name used twice gets both occurrences replaced through its two duplicate
    ''' rows.
    ''' </summary>
    Private Sub Replace(ParameterName As String)
        ' The name is embedded inside a quoted DataTable.Select filter, so a name containing a
        ' quote is not looked up at all.
        If ParameterName.Contains("'") = True Then
            Exit Sub
        End If

        ' The scan runs over a snapshot, while edits go to GeneratedScript; this stays consistent
        ' because the loop exits right after the first replacement.
        Dim sSqlstring As String = GeneratedScript
        Dim sParameter As String = ""
        Dim iLen = sSqlstring.Length
        Try
            For i As Integer = 0 To iLen - 1
                Dim sChar As String = sSqlstring.Substring(i, 1)
                If sSqlstring.Substring(i, 1) = StartChar Then
                    Dim startCharPos = i
                    Dim endCharPos = -1
                    Dim parameterType As Char
                    For j = i + 1 To iLen - 1
                        If sSqlstring.Substring(j, 1) = StartChar Then
                            'found another start char
                            Exit For
                        ElseIf sSqlstring.Substring(j, 1) = EndChar Then
                            endCharPos = j
                            parameterType = sSqlstring.Substring(j + 1, 1)
                            Exit For
                        End If
                    Next
                    If endCharPos <> -1 Then
                        sParameter = sSqlstring.Substring(startCharPos + 1, endCharPos - (startCharPos + 1))
                        ' The lookup ignores rows with no value, so a placeholder that was never
                        ' set is left in the script as written.
                        Dim sWhere As String = String.Format("ParameterName='{0}' And Value Is Not Null", ParameterName)
                        Dim ParamRow() = DtParameter.Select(sWhere)

                        If ParamRow.Length > 0 Then
                            ' A placeholder with a different name is skipped with Continue For so
                            ' the scan moves on to the next start char.
                            If ParamRow(0)("ParameterName").ToString = sParameter Then
                                ' Inserting after the type char before removing keeps startCharPos
                                ' valid. For "@Id#n" at position 0 with value 5, the 5 goes in at
                                ' position 5, then the 5-character placeholder is removed from
                                ' position 0.
                                GeneratedScript = GeneratedScript.Insert(endCharPos + 2, ParamRow(0)("Value"))
                                GeneratedScript = GeneratedScript.Remove(startCharPos, endCharPos - startCharPos + 2)
                            Else
                                Continue For
                            End If
                        End If
                        ' Reached after a replacement or when no value row exists, ending the scan
                        ' for this name.
                        Exit For
                    End If

                End If

            Next

        Catch ex As Exception

            MessageBox.Show("Exception with message: " & ex.Message, "Command Error ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try


    End Sub
    ''' <summary>
    ''' Formats ParamValue by the placeholder's type and stores it on the first matching row only.
    ''' When ReplaceQuote is True, single quotes are doubled and strings are wrapped in quotes, so
    ''' O'Neil becomes 'O''Neil'. When it is False, the value is inserted raw. For example, text
    ''' placed in a numeric slot is inserted unquoted.
    ''' </summary>
    Public Sub SetParameter(ByVal ParamName As String, ByVal ParamValue As String, Optional ReplaceQuote As Boolean = True)

        Try
            Dim sWhere As String = String.Format("ParameterName='{0}'", ParamName)
            Dim ParamRow() = DtParameter.Select(sWhere)
            If ParamRow.Length > 0 Then
                Dim sValue As String = String.Empty
                If ReplaceQuote = True Then
                    sValue = ParamValue.Replace("'", "''")
                Else
                    sValue = ParamValue
                End If

                Dim sType As String = ParamRow(0)("Type").ToString
                Select Case sType
                    Case "s", "S" 'string type data
                        If ReplaceQuote = True Then
                            ParamRow(0)("value") = String.Format("'{0}'", sValue)
                        Else
                            ParamRow(0)("value") = String.Format("{0}", sValue)
                        End If
                    Case "n", "N" 'decimal type data
                        If ReplaceQuote = True Then
                            ' With quoting on, numbers are parsed and re-emitted in invariant
                            ' culture, so " 12.5 " becomes 12.5. Text that does not parse throws,
                            ' which is reported and then rethrown.
                            Dim cnvnum As Decimal = Decimal.Parse(ParamValue.Trim(), NumberStyles.Float, CultureInfo.InvariantCulture)
                            ParamRow(0)("value") = cnvnum.ToString(CultureInfo.InvariantCulture)
                        Else
                            ParamRow(0)("value") = sValue
                        End If
                    Case "d", "D" 'date data
                        Dim cnvdate As Date = New DateTime
                        ' Parsed with the current culture, then written in fixed ISO-style order
                        ' inside quotes, so date parameters get a consistent format regardless of
                        ' the input's layout.
                        cnvdate = Date.Parse(sValue)
                        ParamRow(0)("value") = String.Format("'{0}'", cnvdate.ToString("yyyy-MM-dd"))
                    Case "t", "T" 'datetime data
                        Dim cnvdate As Date = New DateTime
                        cnvdate = Date.Parse(sValue)
                        ParamRow(0)("value") = String.Format("'{0}'", cnvdate.ToString("yyyy-MM-dd HH:mm:ss"))
                    Case Else
                        ParamRow(0)("value") = String.Format("'{0}'", sValue)
                End Select

            Else
                ' An unknown name is reported but not thrown, so execution can still go ahead with
                ' that placeholder left unreplaced.
                MessageBox.Show(String.Format("Parameter {0} is not exists in the command ", ParamName), "Command Error ", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

        Catch ex As Exception

            MessageBox.Show("Exception with message: " & ex.Message, "Command Error ", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Only this overload rethrows after showing the message; the other overloads show the
            ' message and return normally.
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Same type dispatch as the string overload, applied to a Date value; no quote doubling is
    ''' needed because a date formats without quotes.
    ''' </summary>
    Public Sub SetParameter(ByVal ParamName As String, ByVal ParamValue As Date)

        Try
            Dim sWhere As String = String.Format("ParameterName='{0}'", ParamName)
            Dim ParamRow() = DtParameter.Select(sWhere)
            If ParamRow.Length > 0 Then
                Dim sType As String = ParamRow(0)("Type").ToString
                Select Case sType
                    Case "s", "S" 'string type data
                        ParamRow(0)("value") = String.Format("'{0}'", ParamValue)
                    Case "n", "N" 'decimal type data
                        ParamRow(0)("value") = ParamValue
                    Case "d", "D" 'date data
                        ParamRow(0)("value") = String.Format("'{0}'", ParamValue.ToString("yyyy-MM-dd"))
                    Case "t", "T" 'datetime data
                        ParamRow(0)("value") = String.Format("'{0}'", ParamValue.ToString("yyyy-MM-dd HH:mm:ss"))
                    Case Else
                        ParamRow(0)("value") = String.Format("'{0}'", ParamValue)
                End Select

            Else
                MessageBox.Show(String.Format("Parameter {0} is not exists in the command ", ParamName), "Command Error ", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

        Catch ex As Exception

            MessageBox.Show("Exception with message: " & ex.Message, "Command Error ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Integer overload; for type n the number is stored directly and becomes its string form in
    ''' the Value column.
    ''' </summary>
    Public Sub SetParameter(ByVal ParamName As String, ByVal ParamValue As Integer)
        Try
            Dim sWhere As String = String.Format("ParameterName='{0}'", ParamName)
            Dim ParamRow() = DtParameter.Select(sWhere)
            If ParamRow.Length > 0 Then

                Dim sType As String = ParamRow(0)("Type").ToString
                Select Case sType
                    Case "s", "S" 'string type data
                        ParamRow(0)("value") = String.Format("'{0}'", ParamValue)
                    Case "n", "N" 'decimal type data
                        ParamRow(0)("value") = ParamValue
                    Case "d", "D" 'date data
                        ParamRow(0)("value") = String.Format("'{0}'", ParamValue.ToString("yyyy-MM-dd"))
                    Case "t", "T" 'datetime data
                        ParamRow(0)("value") = String.Format("'{0}'", ParamValue.ToString("yyyy-MM-dd HH:mm:ss"))
                    Case Else
                        ParamRow(0)("value") = String.Format("'{0}'", ParamValue)
                End Select


            Else
                MessageBox.Show(String.Format("Parameter {0} is not exists in the command ", ParamName), "Command Error ", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

        Catch ex As Exception

            MessageBox.Show("Exception with message: " & ex.Message, "Command Error ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Public Sub SetParameter(ByVal ParamName As String, ByVal ParamValue As Decimal)
        Try
            Dim sWhere As String = String.Format("ParameterName='{0}'", ParamName)
            Dim ParamRow() = DtParameter.Select(sWhere)
            If ParamRow.Length > 0 Then

                Dim sType As String = ParamRow(0)("Type").ToString
                Select Case sType
                    Case "s", "S" 'string type data
                        ParamRow(0)("value") = String.Format("'{0}'", ParamValue)
                    Case "n", "N" 'decimal type data
                        ParamRow(0)("value") = ParamValue
                    Case "d", "D" 'date data
                        ParamRow(0)("value") = String.Format("'{0}'", ParamValue.ToString("yyyy-MM-dd"))
                    Case "t", "T" 'datetime data
                        ParamRow(0)("value") = String.Format("'{0}'", ParamValue.ToString("yyyy-MM-dd HH:mm:ss"))
                    Case Else
                        ParamRow(0)("value") = String.Format("'{0}'", ParamValue)
                End Select


            Else
                MessageBox.Show(String.Format("Parameter {0} is not exists in the command ", ParamName), "Command Error ", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

        Catch ex As Exception

            MessageBox.Show("Exception with message: " & ex.Message, "Command Error ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Replaces placeholders in the given text using the values parsed from SQL, so sqlstr should
    ''' contain the same placeholders as SQL.
    ''' </summary>
    Public Function GenerateScript(ByVal sqlstr As String) As String


        GeneratedScript = sqlstr
        Try
            ' The rows are visited in the order the placeholders appeared, and each pass replaces
            ' the first remaining placeholder with that row's name.
            For Each paramRow As DataRow In DtParameter.Rows
                Replace(paramRow("ParameterName"))

            Next

        Catch ex As Exception

            MessageBox.Show("Exception with message: " & ex.Message, "Command Error ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Return GeneratedScript
    End Function

    ''' <summary>
    ''' On failure the message box is shown and the function returns the Integer default of 0.
    ''' </summary>
    Public Function ExecuteNonQueryCommand() As Integer
        Try
            Return FuncLib.ExecSQLNonQuery(GenerateScript(Me.SQL))
        Catch ex As Exception
            MessageBox.Show("Exception with message: " & ex.Message, "Error ExecuteNonQueryCommand", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Function
    ''' <summary>
    ''' Reports failure through strErrorMessage instead of a message box and returns 0; on success
    ''' strErrorMessage is left unchanged.
    ''' </summary>
    Public Function ExecuteNonQueryCommand(ByRef strErrorMessage As String) As Integer
        Try
            Return FuncLib.ExecSQLNonQuery(GenerateScript(Me.SQL))
        Catch ex As Exception
            strErrorMessage = "Exception with message: " & ex.Message
        End Try
    End Function
    ''' <summary>
    ''' Returns Nothing when the query fails, after showing the error.
    ''' </summary>
    Public Function ExecuteDataTable() As DataTable
        Dim dt As DataTable = Nothing
        Try
            dt = FuncLib.OpenSql(GenerateScript(Me.SQL))
        Catch ex As Exception
            MessageBox.Show("Exception with message: " & ex.Message, "Error ExecuteDataTable", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
        Return dt
    End Function
    ''' <summary>
    ''' Returns Nothing on failure and puts the text in strErrorMessage instead of showing a message
    ''' box.
    ''' </summary>
    Public Function ExecuteDataTable(ByRef strErrorMessage As String) As DataTable
        Dim dt As DataTable = Nothing
        Try
            dt = FuncLib.OpenSql(GenerateScript(Me.SQL))
        Catch ex As Exception
            strErrorMessage = "Exception with message: " & ex.Message
        End Try
        Return dt
    End Function

End Class
