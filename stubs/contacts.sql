-- Stand-in for the contacts' database, a SQL Server that cannot be had here: MariaDB with
-- sql_mode=MSSQL, in which [dbo].[Eid_Contact] reads as in T-SQL (database dbo, procedure Eid_Contact).
SET sql_mode = 'MSSQL';
CREATE DATABASE IF NOT EXISTS dbo CHARACTER SET utf8mb4;
USE dbo;

CREATE TABLE IF NOT EXISTS contact (
    co_code VARCHAR(50) NOT NULL PRIMARY KEY,
    title_code VARCHAR(50),
    co_first_name VARCHAR(100),
    co_last_name VARCHAR(100),
    co_BirthPlac VARCHAR(100),
    co_BirthDate DATE,
    co_Nat_Reg_Number VARCHAR(20),
    nat_code VARCHAR(10),
    co_city VARCHAR(100),
    zip_code VARCHAR(10),
    co_street VARCHAR(200),
    co_Picture LONGBLOB
);

-- Inserts the contact, or updates the one with that co_code. The parameters come in the order in
-- which FrmMain.InsertData adds them.
CREATE OR REPLACE PROCEDURE Eid_Contact(
    p_co_code VARCHAR(50), p_title_code VARCHAR(50), p_co_first_name VARCHAR(100), p_co_last_name VARCHAR(100),
    p_co_BirthPlac VARCHAR(100), p_co_BirthDate DATETIME, p_co_Nat_Reg_Number VARCHAR(20), p_nat_code VARCHAR(10),
    p_co_city VARCHAR(100), p_zip_code VARCHAR(10), p_co_street VARCHAR(200), p_co_Picture LONGBLOB)
    INSERT INTO contact VALUES (p_co_code, p_title_code, p_co_first_name, p_co_last_name, p_co_BirthPlac,
        p_co_BirthDate, p_co_Nat_Reg_Number, p_nat_code, p_co_city, p_zip_code, p_co_street, p_co_Picture)
    ON DUPLICATE KEY UPDATE title_code = p_title_code, co_first_name = p_co_first_name,
        co_last_name = p_co_last_name, co_BirthPlac = p_co_BirthPlac, co_BirthDate = p_co_BirthDate,
        co_Nat_Reg_Number = p_co_Nat_Reg_Number, nat_code = p_nat_code, co_city = p_co_city,
        zip_code = p_zip_code, co_street = p_co_street, co_Picture = p_co_Picture;
