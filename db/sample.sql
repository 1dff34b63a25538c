-- Sample data: transfer 4 of 2017-12-08, received by store 74 from store 27, which the page
-- prints, and transfer 5 of 2017-12-09 the other way, into the store that has no brand name.
INSERT INTO store (storecode, storename, storebrandname, address1, address2, address3, cityname, pincode, email, landline, tinnumber) VALUES
    (74, 'Fennoren Koramangala', 'Fennoren Fresh', '12 Market Road', '', 'Koramangala', 'Bengaluru', '560034', 'koramangala@fennoren.example', '080-4110 2274', '29AAACF1274K1Z5'),
    (27, 'Fennoren Central Warehouse', NULL, 'Plot 7, Industrial Area', NULL, '', 'Hosur', '635126', NULL, NULL, NULL);

INSERT INTO product (productcode, productname, eancode, unitdescription) VALUES
    ('P1001', 'Basmati Rice 5 kg', '8901234510017', 'BAG'),
    ('P1002', 'Sunflower Oil 1 l', '8901234510024', 'BTL'),
    ('P1003', 'Green Tea & Lemon 25 bags', '8901234510031', 'BOX');

INSERT INTO transferin (storecode, transferindate, transferinnumber, fromstorecode) VALUES
    (74, '2017-12-08', 4, 27),
    (27, '2017-12-09', 5, 74);

INSERT INTO transferindetail (storecode, transferindate, transferinnumber, sno, productcode, quantity, mrp) VALUES
    (74, '2017-12-08', 4, 1, 'P1001', 10, 545.00),
    (74, '2017-12-08', 4, 2, 'P1002', 24, 149.50),
    (74, '2017-12-08', 4, 3, 'P1003', 6, 120.00),
    (27, '2017-12-09', 5, 1, 'P1002', 2, 149.50);
