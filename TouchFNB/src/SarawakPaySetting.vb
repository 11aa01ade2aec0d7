' Loads and saves the SarawakPay settings in a single table through one SqlConnection created in
' the constructor. Each public method opens that connection itself and closes it before returning.
' Calls on one instance must therefore not overlap, because opening an already open SqlConnection
' throws. GetRecord turns table rows into a SarawakPayPaymentSettingPOCO. SaveRecord first checks
' whether any row exists, then reopens the connection to update or insert. IsActive is stored as
' "Y" or "N" and read back as a Boolean.
Imports System.Data.SqlClient


Public Class SarawakPaySetting
    Private _sqlConn As SqlConnection
    Private Const TABLE_NAME As String = "AcSarawakPayPaymentSetting"

    Public Sub New(ByVal connectionString As String)
        _sqlConn = New SqlConnection(connectionString)
    End Sub

    Public Function GetRecord() As SarawakPayPaymentSettingPOCO
        _sqlConn.Open()
        Dim paymentSetting As SarawakPayPaymentSettingPOCO = Nothing
        Try
        Using sqlCmd As SqlCommand = _sqlConn.CreateCommand
            Dim sqlStr As String = String.Format("SELECT * FROM {0}", TABLE_NAME)

            sqlCmd.CommandText = sqlStr
            Dim reader As SqlDataReader = sqlCmd.ExecuteReader
            ' An empty table returns Nothing. The Finally block then closes the connection again,
            ' which an already closed SqlConnection ignores.
            If reader.HasRows = False Then
                reader.Close()
                _sqlConn.Close()
                Return Nothing
            End If

            ' Every row overwrites paymentSetting, so when the table holds several rows, the last
            ' one read is returned.
            While reader.Read
                With CObj(reader)
                    Dim MerchantID As String = .Item("MerchantID").ToString
                    Dim baseApiUrl As String = .Item("BaseApiUrl").ToString
                    ' Only "Y" in any case counts as active: "y" gives True, while "N", an empty
                    ' value or NULL gives False.
                    Dim isActive As Boolean = (If(.Item("IsActive").ToString.ToUpper = "Y", 1, 0))
                    Dim MerchantRSAPrivateKey As String = .Item("MerchantRSAPrivateKey").ToString
                    Dim FixedMerchantRSAPrivateKey = removeNewLine(MerchantRSAPrivateKey)
                    Dim SarawakPayRSAPublicKey As String = .Item("SarawakPayRSAPublicKey").ToString
                    Dim FixedSarawakPayRSAPublicKey = removeNewLine(SarawakPayRSAPublicKey)

                    paymentSetting = New SarawakPayPaymentSettingPOCO(MerchantID, baseApiUrl, isActive, FixedMerchantRSAPrivateKey, FixedSarawakPayRSAPublicKey)
                End With
            End While
        End Using
        Finally
            _sqlConn.Close()
        End Try
        Return paymentSetting
    End Function

    Private Function removeNewLine(ByVal key As String) As String
        ' Only CR+LF pairs are removed, so "AB\r\nCD" becomes "ABCD", but a lone line feed stays
        ' in the key.
        Return key.Replace(vbCrLf, "")
    End Function

    Public Sub SaveRecord(ByVal paymentSetting As SarawakPayPaymentSettingPOCO)
        _sqlConn.Open()

        Dim isRowExist As Boolean
        Using sqlCmd As SqlCommand = _sqlConn.CreateCommand
            Dim sqlStr As String = String.Format("SELECT * FROM {0}", TABLE_NAME)

            Try
                sqlCmd.CommandText = String.Format("SELECT * FROM {0}", TABLE_NAME)
                Dim reader As SqlDataReader = sqlCmd.ExecuteReader
                ' Only whether a row exists is kept. The reader is closed before the connection is
                ' closed and reused.
                isRowExist = reader.HasRows
                reader.Close()
            Catch ex As SqlException
                Throw New Exception(String.Format("Unable Get Row from {0}. See Inner exception", TABLE_NAME), ex)
            End Try
        End Using
        _sqlConn.Close()

        _sqlConn.Open()
        Try
        Using sqlCmd As SqlCommand = _sqlConn.CreateCommand

            Try
                If isRowExist Then
                    ' The UPDATE has no WHERE clause, so the new values are written to every row
                    ' in the table.
                    sqlCmd.CommandText = String.Format("UPDATE {0} SET MerchantID = @MerchantID, BaseApiUrl = @BaseApiUrl, IsActive = @IsActive, MerchantRSAPrivateKey = @MerchantRSAPrivateKey, SarawakPayRSAPublicKey = @SarawakPayRSAPublicKey", TABLE_NAME)
                Else
                    ' Without a column list, the values must follow the table's column order:
                    ' merchant ID, base URL, active flag, private key, public key.
                    sqlCmd.CommandText = String.Format("INSERT INTO {0} VALUES(@MerchantID, @BaseApiUrl, @IsActive, @MerchantRSAPrivateKey, @SarawakPayRSAPublicKey)", TABLE_NAME)
                End If
                sqlCmd.Parameters.AddWithValue("@MerchantID", paymentSetting.MerchantID)
                sqlCmd.Parameters.AddWithValue("@BaseApiUrl", paymentSetting.BaseApiUrl)
                ' Stored as "Y" or "N", which is the form GetRecord maps back to a Boolean.
                sqlCmd.Parameters.AddWithValue("@IsActive", If(paymentSetting.IsActive, "Y", "N"))
                sqlCmd.Parameters.Add("@MerchantRSAPrivateKey", SqlDbType.NVarChar).Value = paymentSetting.MerchantRSAPrivateKey
                sqlCmd.Parameters.Add("@SarawakPayRSAPublicKey", SqlDbType.NVarChar).Value = paymentSetting.SarawakPayRSAPublicKey
                sqlCmd.ExecuteNonQuery()
            Catch ex As SqlException
                ' Only SqlExceptions are wrapped with the table name. Any other exception passes
                ' through unchanged.
                Throw New Exception(String.Format("Unable Update/Insert Row into {0}. See Inner exception", TABLE_NAME), ex)
            End Try
        End Using
        Finally
            _sqlConn.Close()
        End Try
    End Sub
End Class
