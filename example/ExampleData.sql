-- Example data for DordaFenDB: three voucher headers and their lines.
-- Run after src/DordaFenDB.sql (the SQL Server stand-in runs both when it creates a new database).

INSERT INTO dbo.TransactionSingleTBL (MSVoucherName, MSVoucherType, MSInvNo, MSParyt, MSDate, MSTime, MSUser, MSBranch, MSTotalQty, MSGrandTotal, MSDiscountTotal, MSNetTotal, MSModeOfPayment, MSTotalCost)
VALUES ('Purchase', 'Purchase', 1, 'Acme Traders', '2024-01-15', '10:30:00', 'admin', 'Main', 15, 1450.00, 50.00, 1400.00, 'Cash', 0)
GO
INSERT INTO dbo.TransactionSingleTBL (MSVoucherName, MSVoucherType, MSInvNo, MSParyt, MSDate, MSTime, MSUser, MSBranch, MSTotalQty, MSGrandTotal, MSDiscountTotal, MSNetTotal, MSModeOfPayment, MSTotalCost)
VALUES ('Sales', 'Sales', 1, 'Walk-in Customer', '2024-01-16', '14:05:00', 'admin', 'Main', 4, 1000.00, 0.00, 1000.00, 'Cash', 0)
GO
INSERT INTO dbo.TransactionSingleTBL (MSVoucherName, MSVoucherType, MSInvNo, MSParyt, MSDate, MSTime, MSUser, MSBranch, MSTotalQty, MSGrandTotal, MSDiscountTotal, MSNetTotal, MSModeOfPayment, MSTotalCost)
VALUES ('Purchase', 'Purchase', 2, 'Zenith Supplies', '2024-01-20', '09:15:00', 'admin', 'Main', 1, 380.00, 0.00, 380.00, 'Credit', 0)
GO

INSERT INTO dbo.TransactionsTBL (MVoucherName, MVoucherType, MInvNo, MParty, MDate, MTime, MUser, MBranch, MSlNo, MItemName, MItemCode, MModeOfItem, MUnit, MQty, MRate, MDiscAmtPerItem, MCostRate, MNetTotal, MTotalCost)
VALUES ('Purchase', 'Purchase', 1, 'Acme Traders', '2024-01-15', '10:30:00', 'admin', 'Main', 1, 'Steel Bolt M8', 'SB-M8', 'GOODS', 'PCS', 10, 100.00, 5.00, 0, 950.00, 0)
GO
INSERT INTO dbo.TransactionsTBL (MVoucherName, MVoucherType, MInvNo, MParty, MDate, MTime, MUser, MBranch, MSlNo, MItemName, MItemCode, MModeOfItem, MUnit, MQty, MRate, MDiscAmtPerItem, MCostRate, MNetTotal, MTotalCost)
VALUES ('Purchase', 'Purchase', 1, 'Acme Traders', '2024-01-15', '10:30:00', 'admin', 'Main', 2, 'Installation', 'SRV-INST', 'SERVICES', 'NOS', 5, 90.00, 0.00, 0, 450.00, 0)
GO
INSERT INTO dbo.TransactionsTBL (MVoucherName, MVoucherType, MInvNo, MParty, MDate, MTime, MUser, MBranch, MSlNo, MItemName, MItemCode, MModeOfItem, MUnit, MQty, MRate, MDiscAmtPerItem, MCostRate, MNetTotal, MTotalCost)
VALUES ('Sales', 'Sales', 1, 'Walk-in Customer', '2024-01-16', '14:05:00', 'admin', 'Main', 1, 'Steel Bolt M8', 'SB-M8', 'GOODS', 'PCS', 4, 250.00, 0.00, 95.00, 1000.00, 0)
GO
INSERT INTO dbo.TransactionsTBL (MVoucherName, MVoucherType, MInvNo, MParty, MDate, MTime, MUser, MBranch, MSlNo, MItemName, MItemCode, MModeOfItem, MUnit, MQty, MRate, MDiscAmtPerItem, MCostRate, MNetTotal, MTotalCost)
VALUES ('Purchase', 'Purchase', 2, 'Zenith Supplies', '2024-01-20', '09:15:00', 'admin', 'Main', 1, 'Copper Wire 2.5mm', 'CW-25', 'GOODS', 'ROLL', 1, 400.00, 20.00, 0, 380.00, 0)
GO
