-- The shop's database, with a few sample rows. The build makes belsalix.db beside the program
-- from this file when that file is not there yet. Dates are 'yyyy-MM-dd HH:mm:ss' text in
-- DATETIME columns, as the OleDb stand-in (stubs/OleDb) stores them.

CREATE TABLE Store_type (Store_ID TEXT PRIMARY KEY, StoreName TEXT);
INSERT INTO Store_type VALUES
 ('S01', 'ร้านสยามผ้าไทย'),
 ('S02', 'ร้านเจริญพาณิชย์'),
 ('S03', 'ห้างหุ้นส่วนจำกัด รุ่งเรืองการค้า');

CREATE TABLE Product_H (ProductNo TEXT PRIMARY KEY, productName TEXT, Product_tName TEXT,
 countingName TEXT, QTY INTEGER, Order_point INTEGER, Cost_price REAL);
INSERT INTO Product_H VALUES
 ('P001', 'เสื้อยืดคอกลม', 'เสื้อผ้า', 'ตัว', 50, 20, 120),
 ('P002', 'กางเกงยีนส์', 'เสื้อผ้า', 'ตัว', 8, 10, 350),
 ('P003', 'กระเป๋าผ้า', 'กระเป๋า', 'ใบ', 30, 10, 90),
 ('P004', 'หมวกแก๊ป', 'เครื่องประดับ', 'ใบ', 15, 15, 150);

CREATE VIEW Product_Order_H AS
 SELECT ProductNo, productName, Product_tName, countingName, Cost_price FROM Product_H;

CREATE TABLE ODT (Orders_No TEXT PRIMARY KEY, date DATETIME, Store_ID TEXT, TotalSUM TEXT);
INSERT INTO ODT VALUES
 ('OD001', '2026-11-05 00:00:00', 'S01', '1,050.00'),
 ('OD002', '2026-12-01 00:00:00', 'S02', '3,500.00');

CREATE TABLE ODV (Orders_No TEXT, Line INTEGER, ProductNo TEXT, Price REAL, QTY INTEGER, SUM REAL,
 PRIMARY KEY (Orders_No, Line));
INSERT INTO ODV VALUES
 ('OD001', 1, 'P001', 120, 5, 600),
 ('OD001', 2, 'P003', 90, 5, 450),
 ('OD002', 1, 'P002', 350, 10, 3500);

CREATE VIEW qtyOrders AS
 SELECT ODV.Orders_No, ODV.Line, ODV.ProductNo, Product_H.productName AS ProductName, ODV.QTY,
  ODV.Price, ODV.SUM, ODT.date AS Date
 FROM ODV JOIN ODT ON ODT.Orders_No = ODV.Orders_No
  JOIN Product_H ON Product_H.ProductNo = ODV.ProductNo;

CREATE TABLE sell_T (Orders_No TEXT PRIMARY KEY, date DATETIME, Name_Customer TEXT,
 Name_Employee TEXT, TotalSUM TEXT);
INSERT INTO sell_T VALUES
 ('SE001', '2026-11-05 00:00:00', 'สมชาย ใจดี', 'สมหญิง รักงาน', '240.00'),
 ('SE002', '2026-11-20 00:00:00', 'วิภา แสงทอง', 'สมหญิง รักงาน', '700.00'),
 ('SE003', '2026-12-15 00:00:00', 'สมชาย ใจดี', 'ประยุทธ มั่นคง', '180.00'),
 ('SE004', '2026-12-16 00:00:00', 'มานี มีนา', 'ประยุทธ มั่นคง', '150.00');

CREATE TABLE qtysell (Orders_No TEXT, Line INTEGER, ProductNo TEXT, productName TEXT,
 Name_Customer TEXT, QTY INTEGER, Price REAL, SUM REAL, Date DATETIME, Name_Employee TEXT, status TEXT);
INSERT INTO qtysell VALUES
 ('SE001', 1, 'P001', 'เสื้อยืดคอกลม', 'สมชาย ใจดี', 2, 120, 240, '2026-11-05 00:00:00', 'สมหญิง รักงาน', 'ชำระแล้ว'),
 ('SE002', 1, 'P002', 'กางเกงยีนส์', 'วิภา แสงทอง', 2, 350, 700, '2026-11-20 00:00:00', 'สมหญิง รักงาน', 'ชำระแล้ว'),
 ('SE003', 1, 'P003', 'กระเป๋าผ้า', 'สมชาย ใจดี', 2, 90, 180, '2026-12-15 00:00:00', 'ประยุทธ มั่นคง', 'ค้างชำระ'),
 ('SE004', 1, 'P004', 'หมวกแก๊ป', 'มานี มีนา', 1, 150, 150, '2026-12-16 00:00:00', 'ประยุทธ มั่นคง', 'ค้างชำระ');

CREATE TABLE Shipping_H (Shipping_ID TEXT PRIMARY KEY, Name_Employee TEXT, Orders_No TEXT,
 Address TEXT, Date_Shipping DATETIME, status TEXT);
INSERT INTO Shipping_H VALUES
 ('SH001', 'ประยุทธ มั่นคง', 'SE001', '12 ถนนสุขุมวิท กรุงเทพฯ', '2026-11-06 00:00:00', 'ส่งแล้ว'),
 ('SH002', 'ประยุทธ มั่นคง', 'SE002', '45 ถนนนิมมานเหมินท์ เชียงใหม่', '2026-11-21 00:00:00', 'กำลังส่ง');

CREATE TABLE qtyProduce (Orders_No TEXT, Line INTEGER, Produce_ID TEXT, productName TEXT, QTY INTEGER,
 Price REAL, Sum REAL, Name_Customer TEXT, status TEXT, Date DATETIME);
INSERT INTO qtyProduce VALUES
 ('PD001', 1, 'P003', 'กระเป๋าผ้า', 100, 90, 9000, 'วิภา แสงทอง', 'กำลังผลิต', '2026-11-10 00:00:00'),
 ('PD001', 2, 'P001', 'เสื้อยืดคอกลม', 50, 120, 6000, 'วิภา แสงทอง', 'กำลังผลิต', '2026-11-10 00:00:00'),
 ('PD002', 1, 'P001', 'เสื้อยืดคอกลม', 200, 120, 24000, 'สมชาย ใจดี', 'ผลิตเสร็จแล้ว', '2026-11-25 00:00:00'),
 ('PD003', 1, 'P004', 'หมวกแก๊ป', 40, 150, 6000, 'มานี มีนา', 'ยังไม่ผลิต', '2026-12-05 00:00:00');

CREATE TABLE Customer (Customer_ID TEXT PRIMARY KEY, Name_Customer TEXT, Tel TEXT, Address TEXT);
INSERT INTO Customer VALUES
 ('C001', 'สมชาย ใจดี', '081-234-5678', '12 ถนนสุขุมวิท กรุงเทพฯ'),
 ('C002', 'วิภา แสงทอง', '089-876-5432', '45 ถนนนิมมานเหมินท์ เชียงใหม่'),
 ('C003', 'มานี มีนา', '086-111-2222', '7 ถนนมิตรภาพ ขอนแก่น');

CREATE TABLE Employee_ALL (Employee_ID TEXT PRIMARY KEY, Name_Employee TEXT, Department TEXT, Tel TEXT);
INSERT INTO Employee_ALL VALUES
 ('E001', 'สมหญิง รักงาน', 'ฝ่ายขาย', '082-333-4444'),
 ('E002', 'ประยุทธ มั่นคง', 'ฝ่ายจัดส่ง', '083-555-6666'),
 ('E003', 'กาญจนา ศรีสุข', 'ฝ่ายผลิต', '084-777-8888');

CREATE TABLE Admission_order (Admission_ID TEXT PRIMARY KEY, ProductNo TEXT, productName TEXT,
 countingName TEXT, SUM REAL, note TEXT);
INSERT INTO Admission_order VALUES
 ('AD001', 'P002', 'กางเกงยีนส์', 'ตัว', 3500, 'รับครบตามใบสั่งซื้อ OD002'),
 ('AD002', 'P001', 'เสื้อยืดคอกลม', 'ตัว', 24000, 'รับจากการผลิต PD002');

CREATE TABLE History_products (Orders_No TEXT, ProductNo TEXT, productName TEXT, QTY INTEGER,
 Price REAL, Sum REAL, Date DATETIME, Received INTEGER, note TEXT);
INSERT INTO History_products VALUES
 ('PD002', 'P001', 'เสื้อยืดคอกลม', 200, 120, 24000, '2026-11-28 00:00:00', 200, 'รับครบ'),
 ('PD001', 'P003', 'กระเป๋าผ้า', 100, 90, 9000, '2026-12-02 00:00:00', 60, 'รับบางส่วน');
