Imports System.Reflection
Imports System.Security.Cryptography
Imports System.Security.Cryptography.X509Certificates
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Namespace Global.SmartEInvoiceRestClient.SmartEInvoiceRestClient

    ''' <summary>
    ''' Builds the e-invoice that is submitted to MyInvois: the transaction from its
    ''' AcEInvoiceTransactionM/D rows, the UBL 2.1 document in MyInvois' JSON form (version 1.0
    ''' unsigned, 1.1 signed with the soft certificate), and the payload's Base64 text and SHA-256
    ''' hash.
    ''' </summary>
    Public NotInheritable Class MyInvoisUtil
        ''' <summary>
        ''' Used for DocumentCurrencyCode, TaxCurrencyCode and the currencyID of every Amount, so
        ''' every amount in the document is in this one currency.
        ''' </summary>
        Private Const Currency As String = "MYR"

        ''' <summary>The transaction from the first master row, with the detail rows as its lines.</summary>
        Public Shared Function InitializeTransaction(dtMaster As DataTable, dtDetail As DataTable) As MyInvoisTransactionM
            Dim mtm As New MyInvoisTransactionM
            ' An empty master table throws here. Rows after the first are ignored.
            Dim row As DataRow = dtMaster.Rows(0)
            For Each column As DataColumn In dtMaster.Columns
                Dim value = row(column)
                ' Stored before the property check, so columns with no matching property, and
                ' DBNull values, still reach Field.
                mtm.Fields(column.ColumnName) = value
                Dim prop As PropertyInfo = GetType(MyInvoisTransactionM).GetProperty(column.ColumnName, BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
                ' Skipped columns keep the property's default, such as NoDate or False. Fields and
                ' Lines are excluded so that a column with either name cannot replace the
                ' dictionary or the table.
                If prop Is Nothing OrElse Not prop.CanWrite OrElse IsDBNull(value) OrElse prop.Name = "Fields" OrElse prop.Name = "Lines" Then Continue For
                ' Unwraps Date? to Date so that ChangeType has a concrete target. The boxed Date
                ' is then accepted by the Date? setter.
                Dim target = If(Nullable.GetUnderlyingType(prop.PropertyType), prop.PropertyType)
                If target Is GetType(Boolean) Then
                    prop.SetValue(mtm, value.ToString = "Y" OrElse value.ToString = "1" OrElse value.ToString.Equals("True", StringComparison.OrdinalIgnoreCase))
                Else
                    ' Text to Date or Decimal is parsed with the current culture. Unconvertible
                    ' text throws and aborts the whole initialisation.
                    prop.SetValue(mtm, Convert.ChangeType(value, target))
                End If
            Next
            ' Falls back to a DocumentNumber column when no EInvoiceDocumentNumber column filled
            ' the property, or when it was blank.
            If String.IsNullOrEmpty(mtm.EInvoiceDocumentNumber) Then mtm.EInvoiceDocumentNumber = mtm.Field("DocumentNumber")
            If dtDetail IsNot Nothing Then mtm.Lines = dtDetail
            Return mtm
        End Function

        ''' <summary>
        ''' Compact JSON with no signature. version is written only to InvoiceTypeCode's
        ''' listVersionID.
        ''' </summary>
        Public Shared Function GenerateDocument(mtm As MyInvoisTransactionM, version As String) As String
            Return BuildDocument(mtm, version).ToString(Formatting.None)
        End Function

        ''' <summary>
        ''' The version 1.1 document: the digest of the unsigned document is signed (RSA-SHA256)
        ''' with the certificate in certFileName, a PKCS#12 file beside the program, and the
        ''' signature, digest and certificate go into the document's UBLExtensions.
        ''' </summary>
        Public Shared Function GenerateDocumentWithDigitalSignature(mtm As MyInvoisTransactionM, bSignByTaxPayer As Boolean, certFileName As String, certPassword As String) As String
            Dim doc = BuildDocument(mtm, "1.1")
            ' doc("Invoice") is the one-element array made by Values. Keys added to this object
            ' therefore appear in doc.
            Dim invoice = CType(doc("Invoice")(0), JObject)
            ' Serialised before UBLExtensions and Signature are added, so the digest and signature
            ' cover the document without them. Moving this line after those additions would change
            ' what is signed.
            Dim unsigned = System.Text.Encoding.UTF8.GetBytes(doc.ToString(Formatting.None))
            ' The path is resolved against the program's directory. A missing file or a wrong
            ' password throws here, before anything is signed.
            Dim cert As New X509Certificate2(IO.Path.Combine(AppContext.BaseDirectory, certFileName), certPassword, X509KeyStorageFlags.Exportable)
            Dim digest As String
            Using sha As SHA256 = SHA256.Create()
                ' Base64 of the raw hash bytes, unlike ComputeSHA256Hash, which returns hex.
                digest = Convert.ToBase64String(sha.ComputeHash(unsigned))
            End Using
            Dim signature As String
            Using rsa = cert.GetRSAPrivateKey()
                If rsa Is Nothing Then Throw New CryptographicException("The certificate " & certFileName & " holds no RSA private key.")
                ' SignData hashes the same bytes with SHA-256 itself, so the signature and the
                ' digest above cover identical content. It uses PKCS#1 v1.5 padding.
                signature = Convert.ToBase64String(rsa.SignData(unsigned, HashAlgorithmName.SHA256, RSASignaturePadding.Pkcs1))
            End Using
            Dim signatureBlock = New JObject(
                New JProperty("Id", "signature"),
                New JProperty("SignedInfo", Values(New JObject(
                    New JProperty("SignatureMethod", Values(New JObject(New JProperty("_", ""), New JProperty("Algorithm", "http://www.w3.org/2001/04/xmldsig-more#rsa-sha256")))),
                    New JProperty("Reference", Values(New JObject(New JProperty("DigestValue", Text(digest)))))))),
                New JProperty("SignatureValue", Text(signature)),
                New JProperty("KeyInfo", Values(New JObject(New JProperty("X509Data", Values(New JObject(
                    New JProperty("X509Certificate", Text(Convert.ToBase64String(cert.RawData))),
                    New JProperty("X509SubjectName", Text(cert.Subject)))))))))
            ' Assigning a key replaces any existing UBLExtensions. The wrapping follows the same
            ' one-element-array form as the rest of the document.
            invoice("UBLExtensions") = Values(New JObject(New JProperty("UBLExtension", Values(New JObject(
                New JProperty("ExtensionURI", Text("urn:oasis:names:specification:ubl:dsig:enveloped:xades")),
                New JProperty("ExtensionContent", Values(New JObject(New JProperty("UBLDocumentSignatures", Values(New JObject(
                    New JProperty("SignatureInformation", Values(New JObject(
                        New JProperty("ID", Text("urn:oasis:names:specification:ubl:signature:1")),
                        New JProperty("ReferencedSignatureID", Text("urn:oasis:names:specification:ubl:signature:Invoice")),
                        New JProperty("Signature", Values(signatureBlock))))))))))))))))
            invoice("Signature") = Values(New JObject(
                New JProperty("ID", Text("urn:oasis:names:specification:ubl:signature:Invoice")),
                New JProperty("SignatureMethod", Text("urn:oasis:names:specification:ubl:dsig:enveloped:xades"))))
            ' Returns the signed document.
            Return doc.ToString(Formatting.None)
        End Function

        Public Shared Function ConvertToBase64(value As String) As String
            ' UTF-8 first, so "AB" gives "QUI=" and a non-ASCII character spans several bytes
            ' before encoding.
            Return Convert.ToBase64String(System.Text.Encoding.UTF8.GetBytes(value))
        End Function

        ''' <summary>The SHA-256 hash of the text's UTF-8 bytes, as lower-case hex.</summary>
        Public Shared Function ComputeSHA256Hash(value As String) As String
            Using sha As SHA256 = SHA256.Create()
                ' "x2" gives two lower-case hex digits per byte, 64 characters in all.
                Return String.Concat(sha.ComputeHash(System.Text.Encoding.UTF8.GetBytes(value)).Select(Function(b) b.ToString("x2")))
            End Using
        End Function

        ''' <summary>
        ''' The UBL invoice: number, issue time, type (EInvoiceTypeCode, 01 invoice by default),
        ''' supplier and buyer from the *_Supplier and *_Buyer columns, and a line per detail row
        ''' (Description, Quantity, UnitPrice, Subtotal, TaxAmount, ClassificationCode) with the
        ''' totals summed from the lines.
        ''' </summary>
        Private Shared Function BuildDocument(mtm As MyInvoisTransactionM, version As String) As JObject
            ' With no parsable EInvoiceDateTime, the issue time is the current UTC time. Parsed
            ' text uses the current culture, and a value without an explicit kind is treated as
            ' local time when converted.
            Dim issued As Date = Now.ToUniversalTime
            Dim sIssued = mtm.Field("EInvoiceDateTime")
            If IsDate(sIssued) Then issued = CDate(sIssued).ToUniversalTime
            ' A blank EInvoiceTypeCode falls back to "01".
            Dim typeCode = If(mtm.Field("EInvoiceTypeCode") = "", "01", mtm.Field("EInvoiceTypeCode"))

            Dim lines As New JArray
            Dim totalExcluding As Decimal, totalTax As Decimal
            Dim lineNo As Integer = 0
            For Each line As DataRow In mtm.Lines.Rows
                ' A deleted row's values cannot be read. Skipping it before the increment keeps
                ' the line IDs consecutive: 1, 2, 3.
                If line.RowState = DataRowState.Deleted Then Continue For
                lineNo += 1
                Dim quantity = LineValue(line, "Quantity")
                Dim unitPrice = LineValue(line, "UnitPrice")
                ' A Subtotal column wins even when its value is DBNull, which gives 0. Without
                ' that column, 3 × 4.50 gives 13.50.
                Dim subtotal = If(mtm.Lines.Columns.Contains("Subtotal"), LineValue(line, "Subtotal"), quantity * unitPrice)
                Dim tax = LineValue(line, "TaxAmount")
                ' Totals sum unrounded values, and Amount rounds only at output. For example, two
                ' lines of 1.005 each show 1.00, but the total shows 2.01.
                totalExcluding += subtotal
                totalTax += tax
                lines.Add(New JObject(
                    New JProperty("ID", Text(lineNo.ToString)),
                    New JProperty("InvoicedQuantity", Values(New JObject(New JProperty("_", quantity), New JProperty("unitCode", "C62")))),
                    New JProperty("LineExtensionAmount", Amount(subtotal)),
                    New JProperty("TaxTotal", Values(New JObject(New JProperty("TaxAmount", Amount(tax))))),
                    New JProperty("Item", Values(New JObject(
                        New JProperty("Description", Text(LineText(line, "Description"))),
                        New JProperty("CommodityClassification", Values(New JObject(New JProperty("ItemClassificationCode", Values(New JObject(
                            New JProperty("_", If(LineText(line, "ClassificationCode") = "", "022", LineText(line, "ClassificationCode"))), New JProperty("listID", "CLASS")))))))))),
                    New JProperty("Price", Values(New JObject(New JProperty("PriceAmount", Amount(unitPrice))))),
                    New JProperty("ItemPriceExtension", Values(New JObject(New JProperty("Amount", Amount(subtotal)))))))
            Next

            Dim invoice As New JObject(
                New JProperty("ID", Text(mtm.EInvoiceDocumentNumber)),
                New JProperty("IssueDate", Text(issued.ToString("yyyy-MM-dd", Globalization.CultureInfo.InvariantCulture))),
                New JProperty("IssueTime", Text(issued.ToString("HH:mm:ss") & "Z")),
                New JProperty("InvoiceTypeCode", Values(New JObject(New JProperty("_", typeCode), New JProperty("listVersionID", version)))),
                New JProperty("DocumentCurrencyCode", Text(Currency)),
                New JProperty("TaxCurrencyCode", Text(Currency)),
                New JProperty("AccountingSupplierParty", Values(New JObject(New JProperty("Party", Values(Party(mtm, "Supplier")))))),
                New JProperty("AccountingCustomerParty", Values(New JObject(New JProperty("Party", Values(Party(mtm, "Buyer")))))),
                New JProperty("TaxTotal", Values(New JObject(New JProperty("TaxAmount", Amount(totalTax))))),
                New JProperty("LegalMonetaryTotal", Values(New JObject(
                    New JProperty("LineExtensionAmount", Amount(totalExcluding)),
                    New JProperty("TaxExclusiveAmount", Amount(totalExcluding)),
                    New JProperty("TaxInclusiveAmount", Amount(totalExcluding + totalTax)),
                    New JProperty("PayableAmount", Amount(totalExcluding + totalTax))))),
                New JProperty("InvoiceLine", lines))

            ' The wrapper holds three namespace keys, and the invoice sits in a one-element array.
            Return New JObject(
                New JProperty("_D", "urn:oasis:names:specification:ubl:schema:xsd:Invoice-2"),
                New JProperty("_A", "urn:oasis:names:specification:ubl:schema:xsd:CommonAggregateComponents-2"),
                New JProperty("_B", "urn:oasis:names:specification:ubl:schema:xsd:CommonBasicComponents-2"),
                New JProperty("Invoice", Values(invoice)))
        End Function

        ''' <summary>A party from the columns that end in _Supplier or _Buyer (side).</summary>
        Private Shared Function Party(mtm As MyInvoisTransactionM, side As String) As JObject
            ' f fills {0} with side, so "EInvoiceRegTIN_{0}" becomes "EInvoiceRegTIN_Buyer". The
            ' RegType pattern below instead becomes "EInvoiceBuyerRegType".
            Dim f = Function(name As String) mtm.Field(String.Format(name, side))
            ' A blank RegType falls back to "BRN", and that value becomes the schemeID of the
            ' registration number.
            Dim regType = If(f("EInvoice{0}RegType") = "", "BRN", f("EInvoice{0}RegType"))
            Dim addressLines As New JArray
            ' Always emits three address lines, with blank ones as "".
            For Each lineName In {"EInvoiceAddressLine0_{0}", "EInvoiceAddressLine1_{0}", "EInvoiceAddressLine2_{0}"}
                addressLines.Add(New JObject(New JProperty("Line", Text(f(lineName)))))
            Next
            Return New JObject(
                New JProperty("PartyIdentification", New JArray(
                    New JObject(New JProperty("ID", Values(New JObject(New JProperty("_", f("EInvoiceRegTIN_{0}")), New JProperty("schemeID", "TIN"))))),
                    New JObject(New JProperty("ID", Values(New JObject(New JProperty("_", If(f("EInvoiceRegNumber_{0}") = "", "NA", f("EInvoiceRegNumber_{0}"))), New JProperty("schemeID", regType))))),
                    New JObject(New JProperty("ID", Values(New JObject(New JProperty("_", If(f("EInvoiceRegSSTNumber_{0}") = "", "NA", f("EInvoiceRegSSTNumber_{0}"))), New JProperty("schemeID", "SST"))))))),
                New JProperty("PostalAddress", Values(New JObject(
                    New JProperty("CityName", Text(f("EInvoiceAddressCityName_{0}"))),
                    New JProperty("PostalZone", Text(f("EInvoiceAddressPostalZone_{0}"))),
                    New JProperty("CountrySubentityCode", Text(f("AcEInvoiceAddressStateID_{0}"))),
                    New JProperty("AddressLine", addressLines),
                    New JProperty("Country", Values(New JObject(New JProperty("IdentificationCode", Values(New JObject(
                        New JProperty("_", If(f("AcEInvoiceAddressCountryID_{0}") = "", "MYS", f("AcEInvoiceAddressCountryID_{0}"))), New JProperty("listID", "ISO3166-1"), New JProperty("listAgencyID", "6")))))))))),
                New JProperty("PartyLegalEntity", Values(New JObject(New JProperty("RegistrationName", Text(f("EInvoiceRegName_{0}")))))),
                New JProperty("Contact", Values(New JObject(
                    New JProperty("Telephone", Text(If(f("EInvoiceRegContactNumber_{0}") = "", "NA", f("EInvoiceRegContactNumber_{0}")))),
                    New JProperty("ElectronicMail", Text(If(f("EInvoiceRegEmail_{0}") = "", "NA", f("EInvoiceRegEmail_{0}"))))))))
        End Function

        Private Shared Function LineValue(line As DataRow, column As String) As Decimal
            ' A missing column or DBNull gives 0. Non-numeric text throws.
            If Not line.Table.Columns.Contains(column) OrElse IsDBNull(line(column)) Then Return 0
            Return Convert.ToDecimal(line(column))
        End Function

        Private Shared Function LineText(line As DataRow, column As String) As String
            If Not line.Table.Columns.Contains(column) Then Return ""
            ' DBNull.ToString returns "", so a null text cell gives "" and BuildDocument applies
            ' its default.
            Return line(column).ToString.Trim
        End Function

        ' MyInvois' JSON form of UBL puts every value in an array of objects whose "_" is the value.
        Private Shared Function Values(item As JObject) As JArray
            ' Every value or object is wrapped in a one-element array.
            Return New JArray(item)
        End Function

        Private Shared Function Text(value As String) As JArray
            ' Nothing becomes "", so the "_" key is always present.
            Return Values(New JObject(New JProperty("_", If(value, ""))))
        End Function

        Private Shared Function Amount(value As Decimal) As JArray
            ' Math.Round defaults to banker's rounding, so 2.345 gives 2.34 and 2.355 gives 2.36.
            Return Values(New JObject(New JProperty("_", Math.Round(value, 2)), New JProperty("currencyID", Currency)))
        End Function
    End Class

End Namespace
