-- TouchPOS scalar functions, in the plainest form that their callers need.

-- Stores a password for comparison: callers store dbo.Fn_Encriptar(text) and compare typed text
-- through it, and fn_DesEncriptar gives the text back. This form keeps the text as given.
CREATE FUNCTION dbo.Fn_Encriptar (@Text nvarchar(4000))
RETURNS nvarchar(4000)
AS
BEGIN
    RETURN @Text
END
GO

-- The inverse of dbo.Fn_Encriptar.
CREATE FUNCTION dbo.fn_DesEncriptar (@Text nvarchar(4000))
RETURNS nvarchar(4000)
AS
BEGIN
    RETURN @Text
END
GO

-- The date part of a datetime (midnight), for comparing days.
CREATE FUNCTION dbo.mxDateTimeToDate (@Date datetime)
RETURNS datetime
AS
BEGIN
    RETURN CONVERT(datetime, CONVERT(varchar(10), @Date, 120))
END
GO

-- How many root (base) units one unit of the given UOM holds: its conversion rate in AcStkUom,
-- 1 when the UOM has none.
CREATE FUNCTION dbo.ufnStockRootUOMRate (@AcCompanyID nvarchar(50), @AcStockID nvarchar(50), @AcStockUOMID nvarchar(50))
RETURNS decimal(18,4)
AS
BEGIN
    RETURN ISNULL((SELECT TOP 1 conversion_rate FROM AcStkUom WHERE StockID = @AcStockID AND Uom = @AcStockUOMID), 1)
END
GO
