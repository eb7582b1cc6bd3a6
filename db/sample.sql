-- A store, a supplier and one approved order, PO 42 of 2026-12-01, with lines under two tax codes.
DELETE FROM po_headers WHERE store_code = 101;
DELETE FROM stores WHERE store_code = 101;
DELETE FROM suppliers WHERE supplier_code = 'SUP01';

INSERT INTO stores (store_code, brand_name, address1, address2, address3, city_code, city_name, pincode,
                    email, landline, mobile, gst_number, precision)
VALUES (101, 'Fennoren Stores', '12 Anna Salai', 'Teynampet', 'Near Metro', 1, 'Chennai', '600018',
        'shop@example.in', '044-24330000', '9840012345', '33AAACF1234A1Z5', 2);

INSERT INTO suppliers (supplier_code, supplier_name, address1, address2, address3, city_code, city_name, pincode,
                       landline, mobile, gst_number)
VALUES ('SUP01', 'Weltetra Garments', '4 Mill Road', 'Peelamedu', 'Phase II', 7, 'Coimbatore', '641004',
        '0422-2570000', '9443012345', '33AABCW9876B1Z2');

INSERT INTO po_headers (store_code, po_date, po_series, po_number, is_pending, supplier_code,
                        total_qty, sub_total, total_vat, total_amount, validity)
VALUES (101, '2026-12-01', 'PO', 42, false, 'SUP01', 18, 4150, 323, 4473, 1);

INSERT INTO po_lines (store_code, po_date, po_series, po_number, is_pending, line_number, product_name, ean_code,
                      hsn_code, size, color, quantity, purchase_price, base_value, purchase_tax_code,
                      tax_description, vat, net_amount)
VALUES (101, '2026-12-01', 'PO', 42, false, 1, 'Cotton Shirt', '8901234500011', '6205', 'M', 'Blue', 10, 250, 2500, 5, 'GST 5%', 125, 2625),
       (101, '2026-12-01', 'PO', 42, false, 2, 'Denim Jeans', '8901234500028', '6203', '32', 'Black', 5, 250, 1250, 12, 'GST 12%', 150, 1400),
       (101, '2026-12-01', 'PO', 42, false, 3, 'Cotton Socks', '8901234500035', '6115', 'Free', 'White', 3, 133.3333, 400, 12, 'GST 12%', 48, 448);
