-- The schema the program reads: one row per document of a loan's ledger.
CREATE DATABASE IF NOT EXISTS citrussldb;
USE citrussldb;
CREATE TABLE IF NOT EXISTS loan_ledger (
    id INT AUTO_INCREMENT PRIMARY KEY,
    loan_no VARCHAR(20),
    doc_date DATE,
    doc_type VARCHAR(10),
    doc_num VARCHAR(20),
    debit DECIMAL(12,2) NOT NULL DEFAULT 0,
    credit DECIMAL(12,2) NOT NULL DEFAULT 0,
    debit_int DECIMAL(12,2) NOT NULL DEFAULT 0,
    credit_int DECIMAL(12,2) NOT NULL DEFAULT 0,
    service DECIMAL(12,2) NOT NULL DEFAULT 0,
    fines DECIMAL(12,2) NOT NULL DEFAULT 0,
    INDEX idx_loan_no (loan_no)
);
