-- Stand-in for the Subiekt GT database on SQL Server: only the columns that Form1 reads and writes.
CREATE TABLE tw__towar (
  tw_Id int PRIMARY KEY, tw_Symbol varchar(20), tw_Rodzaj int,
  tw_Pole4 varchar(50), tw_Pole5 varchar(50), tw_Pole6 varchar(50));
