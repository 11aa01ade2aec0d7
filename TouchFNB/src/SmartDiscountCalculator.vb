''' <summary>
''' This is a SmartDiscountCalculator
''' </summary>
Public Class SmartDiscountCalculator

#Region "Private Attributes"

    ''' <summary>
    ''' Discount expression such as "10%+5"; it must not be Nothing when Calculate runs, because
    ''' Calculate trims it.
    ''' </summary>
    Private FDiscountType As String
    Private FAmountInput As Decimal

    Private FAmountDiscount As Decimal
    Private FAmountOutput As Decimal

#End Region

#Region "Public Properties"

    Public Property DiscountType As String
        Get
            Return FDiscountType
        End Get
        Set(ByVal value As String)
            FDiscountType = value
        End Set
    End Property

    Public Property AmountInput As Decimal
        Get
            Return FAmountInput
        End Get
        Set(ByVal value As Decimal)
            FAmountInput = value
        End Set
    End Property

    Public Property AmountDiscount As Decimal
        Get
            Return FAmountDiscount
        End Get
        Set(ByVal value As Decimal)
            FAmountDiscount = value
        End Set
    End Property

    Public Property AmountOutput As Decimal
        Get
            Return FAmountOutput
        End Get
        Set(ByVal value As Decimal)
            FAmountOutput = value
        End Set
    End Property

#End Region

#Region "Constructor"

    ''' <summary>
    ''' Only stores the inputs; AmountDiscount and AmountOutput stay zero until Calculate is called.
    ''' </summary>
    Public Sub New(ByVal DiscType As String, ByVal AmtInput As Decimal)

        FDiscountType = DiscType
        FAmountInput = AmtInput
        FAmountDiscount = 0.0
        FAmountOutput = 0.0

    End Sub

#End Region

#Region "Public Functions/Procedures"

    ''' <summary>
    ''' Parts separated by '+' or '/' are applied in order, and a percentage part takes its share of
    ''' the amount left after earlier parts: input 100 with "10%+10%" gives 10 then 9, a discount of
    ''' 19 and an output of 81. Each part must parse as a decimal once '%' is removed.
    ''' </summary>
    Public Sub Calculate()

        FDiscountType = FDiscountType.Trim

        Dim myDiscountSource() As String = FDiscountType.Split("+"c, "/"c)

        ' Reset FAmountDiscount
        FAmountDiscount = 0.0

        ' Reset FAmountOutput
        FAmountOutput = FAmountInput

        ' Calculation

        ' If FDiscountType = String.Empty , Discount Amount = 0, Output Amount = Input Amount
        If FDiscountType <> String.Empty AndAlso myDiscountSource.Length > 0 Then

            Dim myDiscount As Decimal = 0.0

            For Each myDiscountPart As String In myDiscountSource

                If myDiscountPart.Contains("%") Then
                    myDiscount = (FAmountOutput * CDec(myDiscountPart.Replace("%", ""))) / 100
                Else
                    myDiscount = CDec(myDiscountPart)
                End If

                FAmountDiscount += myDiscount
                ' The running output only sizes later percentage parts; the output is then
                ' recomputed from the rounded discount, so output plus discount equals the input
                ' exactly.
                FAmountOutput -= myDiscount

            Next

        End If

        ' Round up 2 Decimal
        FAmountDiscount = Math.Round(FAmountDiscount, 2, MidpointRounding.AwayFromZero)

        ' Get Final Discount
        FAmountOutput = FAmountInput - FAmountDiscount

    End Sub

#End Region

End Class
