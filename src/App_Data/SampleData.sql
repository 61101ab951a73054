-- Sample data: indent 1 has three items with PO and quotation numbers, indent 2 two items
-- not yet ordered, indent 3 more items than one page of the table holds; 4 has no items.
INSERT INTO ITEM_MASTER (ITC_CODE, ITC_DESC) VALUES
    (1, 'Paracetamol 500mg Tablet'),
    (2, 'Amoxicillin 250mg Capsule'),
    (3, 'Normal Saline 500ml'),
    (4, 'Surgical Gloves (Pair)'),
    (5, 'Cotton Roll 500g');
INSERT INTO ITEM_MASTER (ITC_CODE, ITC_DESC)
    SELECT n, 'Ward Supply ' || n FROM generate_series(101, 115) AS n;

INSERT INTO INDENT_ITEM (INN_SLNO, INN_LINE, INN_ITC_CODE, INN_QTY, INN_RATE, INN_PONO, QU_NO) VALUES
    (1, 1, 1, 100, 1.25, 'PO-1001', 'QU-501'),
    (1, 2, 2, 50, 3.40, 'PO-1001', 'QU-502'),
    (1, 3, 3, 20, 1234.5, 'PO-1002', 'QU-503'),
    (2, 1, 4, 200, 7.00, NULL, NULL),
    (2, 2, 5, 10, 85.75, NULL, 'QU-510');
INSERT INTO INDENT_ITEM (INN_SLNO, INN_LINE, INN_ITC_CODE, INN_QTY, INN_RATE, INN_PONO, QU_NO)
    SELECT 3, n - 100, n, n - 100, 10 + n / 4.0, 'PO-2001', NULL FROM generate_series(101, 115) AS n;
