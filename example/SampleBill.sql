-- A sample internal sales bill, IS 125 of 1 December 2026 from store 1 to store 2, for the
-- README's example. Loading it again puts it back as it was.
INSERT INTO Stores VALUES
    (1, 'Green Leaf Stores', '33012345678', 'CST-4411', '044-2435 1100', '044-2435 1101', 'annanagar@greenleaf.example',
     '12, Second Avenue', 'Anna Nagar', 'Near Tower Park', 'Chennai', '600040'),
    (2, 'Green Leaf Stores - Adyar', '33087654321', 'CST-4412', '044-2441 2200', '', 'adyar@greenleaf.example',
     '7, LB Road', 'Adyar', '', 'Chennai', '600020')
ON CONFLICT DO NOTHING;
DELETE FROM BillHeader WHERE StoreCode = 1 AND BillDate = '2026-12-01' AND BillSeries = 'IS' AND BillNumber = 125;
INSERT INTO BillHeader VALUES (1, '2026-12-01', 'IS', 125, 2, 'Own van', 'LR-778', '2026-12-01', 1422.00, 45.00, 13, 66.50, 0.50);
INSERT INTO BillDetail VALUES
    (1, '2026-12-01', 'IS', 125, 1, 'Basmati Rice 5 kg', 'B-2211', '2027-06-30', 2, 0, 400, 450, 2.5, 20, 5, 39, 780),
    (1, '2026-12-01', 'IS', 125, 2, 'Sunflower Oil 1 l', 'S-0907', '2027-03-31', 10, 1, 55, 60, 0, 0, 5, 27.5, 550),
    (1, '2026-12-01', 'IS', 125, 3, 'Tea Dust 250 g', '', NULL, 1, 0, 50, 55, 10, 5, 0, 0, 45);
