-- The products database: load it as MariaDB's root, e.g. `mysql < src/db_zentenix_mitania.sql`.
CREATE DATABASE IF NOT EXISTS db_zentenix_mitania;
CREATE USER IF NOT EXISTS 'usr_zentenix_mitania'@'localhost' IDENTIFIED BY 'pwd_zentenix_mitania';
GRANT ALL PRIVILEGES ON db_zentenix_mitania.* TO 'usr_zentenix_mitania'@'localhost';
USE db_zentenix_mitania;
-- The columns stay in this order: the update screen reads them by position.
CREATE TABLE IF NOT EXISTS TBL_PRODUCT_MITANIA (
    FLD_PRODUCT_ID VARCHAR(10) NOT NULL PRIMARY KEY,
    FLD_PRODUCT_NAME VARCHAR(100) NOT NULL,
    FLD_PRICE DECIMAL(10, 2) NOT NULL,
    FLD_BRAND VARCHAR(50) NOT NULL,
    FLD_COLOR VARCHAR(30) NOT NULL,
    FLD_DESCRIPTION TEXT NOT NULL,
    FLD_QUANTITY INT NOT NULL
);
INSERT IGNORE INTO TBL_PRODUCT_MITANIA VALUES
    ('1', 'Classic Tote', 89.90, 'Mitania', 'Brown', 'Leather tote bag with two handles.', 12),
    ('2', 'City Backpack', 120.00, 'Zentenix', 'Black', 'Water-resistant backpack with a laptop pocket.', 5),
    ('3', 'Evening Clutch', 45.50, 'Mitania', 'Red', 'Small satin clutch with a chain strap.', 20);
