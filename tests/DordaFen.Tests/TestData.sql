-- Test data: three headers and four lines. H1 (Purchase 1, Main) has a GOODS line with a fractional discount and a
-- SERVICES line; the Purchase 1 line of branch 'Other' belongs to no header; H2 (Sales 1, branch King's Road) has
-- one line; H3 (Receipt Note 7) has none.
INSERT INTO dbo.TransactionSingleTBL (MSVoucherName, MSVoucherType, MSInvNo, MSDate, MSTime, MSBranch, MSGrandTotal, MSNarration, MSTotalCost)
VALUES ('Purchase', 'Purchase', 1, '2024-03-01', '09:30:15', 'Main', 1400.5, NULL, 0)
GO
INSERT INTO dbo.TransactionSingleTBL (MSVoucherName, MSVoucherType, MSInvNo, MSDate, MSTime, MSBranch, MSGrandTotal, MSNarration, MSTotalCost)
VALUES ('Sales', 'Sales', 1, '2024-03-02', '17:45:00', 'King''s Road', 1000, 'counter sale', 0)
GO
INSERT INTO dbo.TransactionSingleTBL (MSVoucherName, MSVoucherType, MSInvNo, MSDate, MSTime, MSBranch, MSGrandTotal, MSNarration, MSTotalCost)
VALUES ('Receipt Note', 'Receipt Note', 7, '2024-03-03', '08:00:00', 'Main', 0, NULL, 123)
GO
INSERT INTO dbo.TransactionsTBL (MVoucherName, MVoucherType, MInvNo, MBranch, MDate, MModeOfItem, MQty, MRate, MDiscAmtPerItem, MCostRate, MTotalCost)
VALUES ('Purchase', 'Purchase', 1, 'Main', '2024-03-01', 'GOODS', 10, 100, 5.25, 0, 0)
GO
INSERT INTO dbo.TransactionsTBL (MVoucherName, MVoucherType, MInvNo, MBranch, MDate, MModeOfItem, MQty, MRate, MDiscAmtPerItem, MCostRate, MTotalCost)
VALUES ('Purchase', 'Purchase', 1, 'Main', '2024-03-01', 'SERVICES', 5, 90, 0, 7, 0)
GO
INSERT INTO dbo.TransactionsTBL (MVoucherName, MVoucherType, MInvNo, MBranch, MDate, MModeOfItem, MQty, MRate, MDiscAmtPerItem, MCostRate, MTotalCost)
VALUES ('Sales', 'Sales', 1, 'King''s Road', '2024-03-02', 'GOODS', 4, 250, 0, 95, 0)
GO
INSERT INTO dbo.TransactionsTBL (MVoucherName, MVoucherType, MInvNo, MBranch, MDate, MModeOfItem, MQty, MRate, MDiscAmtPerItem, MCostRate, MTotalCost)
VALUES ('Purchase', 'Purchase', 1, 'Other', '2024-03-01', 'GOODS', 2, 50, 0, 0, 0)
GO
