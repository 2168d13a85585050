-- What Form1's T-SQL needs of SQL Server: GETDATE(), and GETDATE() - N for N days ago.
CREATE FUNCTION getdate() RETURNS timestamp LANGUAGE sql AS 'SELECT localtimestamp';
CREATE FUNCTION minus_days(timestamp, numeric) RETURNS timestamp LANGUAGE sql AS 'SELECT $1 - $2 * interval ''1 day''';
CREATE OPERATOR - (LEFTARG = timestamp, RIGHTARG = numeric, FUNCTION = minus_days);
