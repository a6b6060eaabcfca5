-- The example bill that the README's start command prints: store 1 received internal purchase
-- bill IP42 of 1 December 2026 from store 2. Loading it again replaces it.
DELETE FROM stores WHERE store_code IN (1, 2);

INSERT INTO stores (store_code, store_name, store_brand_name, address1, address2, city_name, pincode, email, land_line, tin_number, cst_number)
VALUES (1, 'MG Road Store', 'Stride Sports', '14, MG Road', 'Near Metro Station', 'Bengaluru', '560001', 'mgroad@example.com', '080-25550101', '29070000001', 'CST/1001'),
       (2, 'Whitefield Warehouse', '', 'Plot 7, EPIP Zone', '', 'Bengaluru', '560066', '', '080-25550202', '29070000002', '');

INSERT INTO store_options (store_code, option_key, option_value)
VALUES (1, 'IPPrintHeaderMsg1', 'INTERNAL PURCHASE INVOICE'),
       (1, 'Precision4Quantity', '1');

INSERT INTO ip_bills (store_code, bill_date, bill_series, bill_number, supplier_code, grn_date, invoice_date, invoice_number, remarks, gross_amount, rod, invoice_amount)
VALUES (1, '2026-12-01', 'IP', 42, 2, '2026-12-01', '2026-11-28', 'IS1187', 'Winter stock', 2558.40, 0.40, 2558.00);

INSERT INTO ip_bill_lines (store_code, bill_date, bill_series, bill_number, sno, product_code, product_name, units, qty, ptax, rate, amount, total_tax)
VALUES (1, '2026-12-01', 'IP', 42, 1, 'SH-204', 'Running Shoe 9', 'PR', 2, 5.00, 1000.00, 2000.00, 100.00),
       (1, '2026-12-01', 'IP', 42, 2, 'SK-011', 'Ankle Socks', 'PCS', 4, 12.50, 100.00, 400.00, 50.00),
       (1, '2026-12-01', 'IP', 42, 3, 'LC-002', 'Shoe Laces', 'PCS', 4, 5.00, 2.00, 8.00, 0.40);
