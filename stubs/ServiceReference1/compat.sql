-- SQL Server functions that the program's T-SQL calls and PostgreSQL lacks, defined for the
-- data-service stand-in (stubs/ServiceReference1). Loaded by stubs/db.sh before the schema.
-- GETDATE()/SYSDATETIME() are local time (timestamp without time zone; the database's
-- timezone is Europe/Istanbul).
CREATE OR REPLACE FUNCTION getdate() RETURNS timestamp LANGUAGE sql STABLE AS 'SELECT LOCALTIMESTAMP';
CREATE OR REPLACE FUNCTION sysdatetime() RETURNS timestamp LANGUAGE sql STABLE AS 'SELECT LOCALTIMESTAMP';
