-- Creates the Orders database, the program's user and TblCustomers with a few sample customers.
-- Loading it again restores the sample data.
CREATE DATABASE IF NOT EXISTS Orders CHARACTER SET utf8mb4;
CREATE USER IF NOT EXISTS 'orders'@'localhost' IDENTIFIED BY 'orders';
GRANT SELECT, INSERT, UPDATE, DELETE ON Orders.* TO 'orders'@'localhost';
USE Orders;
DROP TABLE IF EXISTS TblCustomers;
CREATE TABLE TblCustomers (
  CustomerID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  CustomerName VARCHAR(100),
  CustomerAddress VARCHAR(255),
  ZipCode VARCHAR(10)
) CHARACTER SET utf8mb4;
INSERT INTO TblCustomers (CustomerName, CustomerAddress, ZipCode) VALUES
  ('สมชาย ใจดี', '12 ถนนสุขุมวิท กรุงเทพฯ', '10110'),
  ('สมศรี รักไทย', '45 ถนนนิมมานเหมินท์ เชียงใหม่', '50200'),
  ('วิชัย มั่นคง', '7 ถนนมิตรภาพ ขอนแก่น', '40000');
