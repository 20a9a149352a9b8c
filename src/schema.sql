-- The central database's tables: report headers in the default schema, the report center's tax
-- tables in the schema repcenter.
CREATE TABLE ReportHeader (rptNo integer, FldName varchar, HeaderName varchar);
CREATE SCHEMA repcenter;
CREATE TABLE repcenter.PopMonthTaxPrint (DeptClass varchar, Tax integer);
CREATE TABLE repcenter.PopMonthTax (Kind varchar, RowNo integer, ColNo integer, Amount integer);
