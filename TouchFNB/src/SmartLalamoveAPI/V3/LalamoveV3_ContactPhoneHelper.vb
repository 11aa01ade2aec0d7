' Turns a Malaysian phone number into +60 international form and rejects empty input with an
' ArgumentException.
Namespace SmartLalamoveAPI.V3
Public Module LalamoveV3_ContactPhoneHelper

    Public Function HandleMalaysiaPhoneNo(ByVal phoneNo As String) As String
        If String.IsNullOrWhiteSpace(phoneNo) Then Throw New ArgumentException("Phone/Contact can not be empty.")
        Dim contactNo As String = phoneNo
        If contactNo.StartsWith("+60") Then
            Return contactNo
        ElseIf contactNo.StartsWith("60") Then
            Return "+" & contactNo
        Else
            ' For example, "123456789" gains a "0" here and "+6" on the next line, giving
            ' "+60123456789", while "0123" becomes "+60123".
            If Not contactNo.StartsWith("0") Then contactNo = "0" & contactNo
            If Not contactNo.StartsWith("+6") Then contactNo = "+6" & contactNo
            Return contactNo
        End If
    End Function

End Module
End Namespace
