-- TouchPOS views, in the plainest form that their readers need.

-- Kitchen items waiting to be cooked (not yet started), with the minutes since they were ordered.
CREATE VIEW vwSearchWaitList
AS
SELECT d.StockID, d.StockDescription AS Description, d.UomQty, d.CreateDate AS TimeOrder,
    DATEDIFF(minute, d.CreateDate, GETDATE()) AS Minutes, d.ItemNo, d.UOM AS Uom, d.DocumentNo,
    d.IsCookProgress, m.TableNo, (SELECT TOP 1 s.Category FROM AcStkAll s WHERE s.Code = d.StockID) AS Category
FROM AcCSD d JOIN AcCSM m ON m.DocumentNo = d.DocumentNo
WHERE ISNULL(d.IsCookProgress, 'N') = 'N'
GO

-- Kitchen items being cooked (started, not done); KitchenWaitTime holds the minutes they waited.
CREATE VIEW vwSearchProgressList
AS
SELECT m.Terminal, N'' AS GroupType, d.ItemNo, d.StockID, d.StockDescription AS Description, d.UOM AS Uom,
    d.UomQty, d.DocumentNo, d.IsCookProgress, DATEDIFF(minute, d.CreateDate, GETDATE()) AS Minutes,
    DATEADD(minute, ISNULL(d.KitchenWaitTime, 0), d.CreateDate) AS OrderCookTime, N'N' AS IsDelete,
    GETDATE() AS Checkdate, m.TableNo, d.KitchenWaitTime AS WaitMinutes,
    (SELECT TOP 1 s.Category FROM AcStkAll s WHERE s.Code = d.StockID) AS Category, d.CreateDate AS TimeOrder,
    d.ItemNo AS RunSameItemID
FROM AcCSD d JOIN AcCSM m ON m.DocumentNo = d.DocumentNo
WHERE d.IsCookProgress = 'Y' AND ISNULL(d.IsCookDone, 'N') <> 'Y'
GO

-- Every barcode of every stock item: its own and the extra ones in AcStkMultiBarcode.
CREATE VIEW vwAcStkAllMultiBarcode
AS
SELECT BarCode AS Barcode, Code, Uom, Description FROM AcStkAll
UNION
SELECT mb.BarCode, mb.StockID, mb.Uom, (SELECT TOP 1 s.Description FROM AcStkAll s WHERE s.Code = mb.StockID) FROM AcStkMultiBarcode mb
GO

-- Delivery-service orders with their documents, customers, held bills, bill total and driver.
CREATE VIEW AcvwLalmoveDeliveryOrderM
AS
SELECT m.*,
    STUFF((SELECT ',' + d.DocumentNo FROM AcLalamoveDODocumentNo d WHERE d.AcLalamoveGuid = m.AcLalamoveGUID FOR XML PATH('')), 1, 1, '') AS DocumentNoList,
    STUFF((SELECT ',' + c.CustomerName FROM AcLalamoveDODocumentNo d JOIN AcCSM c ON c.DocumentNo = d.DocumentNo WHERE d.AcLalamoveGuid = m.AcLalamoveGUID FOR XML PATH('')), 1, 1, '') AS CustomerNameList,
    STUFF((SELECT ',' + c.DocumentNo FROM AcLalamoveDODocumentNo d JOIN AcCSM c ON c.DocumentNo = d.DocumentNo WHERE d.AcLalamoveGuid = m.AcLalamoveGUID AND c.Status = 'O' FOR XML PATH('')), 1, 1, '') AS HoldBillNoList,
    (SELECT SUM(c.NetAmount) FROM AcLalamoveDODocumentNo d JOIN AcCSM c ON c.DocumentNo = d.DocumentNo WHERE d.AcLalamoveGuid = m.AcLalamoveGUID) AS TotalBillAmount,
    dr.DriverName, dr.VehiclePlateNo, dr.DriverPhone
FROM AcLalamoveDeliveryOrderM m LEFT JOIN AcLalamoveDriver dr ON dr.DriverID = m.DriverId
GO
