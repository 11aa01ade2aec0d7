''' <summary>
''' Shared values of the sale screens. DiscountType matches the order of frmDiscount's cboType ("$", "%").
''' </summary>
Public Class Utility
    Public Enum DiscountType
        Amount = 0
        Percent = 1
    End Enum
End Class
