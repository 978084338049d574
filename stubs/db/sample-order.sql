-- A sample order for the example host (stubs/PrintPO): store 1, supplier SUP001 and order PO/1001
-- of 5 March 2014, three lines under two tax codes. Loading it again replaces it.
DELETE FROM po_header WHERE store_code = 1 AND po_series = 'PO' AND po_number = 1001;
DELETE FROM stores WHERE store_code = 1;
DELETE FROM suppliers WHERE supplier_code = 'SUP001';

INSERT INTO stores VALUES (1, 2, 'Belvatra', '12 Hill Road', 'Block B', 'Koramangala', 5, 'Bangalore', '560034',
    'po@belvatra.example', '080-2555-0100', '98450-00100', '29AAACB1234F1Z5', 'CST-77801');
INSERT INTO suppliers VALUES ('SUP001', 'Indigo Textiles', 'Plot 4, SIDCO Estate', 'Phase 2', 'Tiruppur',
    '0421-255-0199', '94430-00199', 'CST-55012', '33AAACI5678K1Z2');
INSERT INTO po_header VALUES (1, 'PO', 1001, DATE '2014-03-05', false, 'SUP001', 30);
INSERT INTO po_line VALUES
    (1, 'PO', 1001, 1, 'Belvatra', '8901000000011', 'BV-SH-01', 'Oxford shirt', 'Men', '40', 'White', 450, 10, 4500, 225, 5, 'VAT 5%', 'Shirts'),
    (1, 'PO', 1001, 2, 'Belvatra', '8901000000028', 'BV-JN-07', 'Slim jeans', 'Men', '32', 'Indigo', 900, 5, 4500, 562.5, 12, 'VAT 12.5%', 'Denim'),
    (1, 'PO', 1001, 3, 'Belvatra', '8901000000035', 'BV-SH-02', 'Linen shirt', 'Women', 'M', 'Sand', 600, 4, 2400, 120, 5, 'VAT 5%', 'Shirts');
