-- Stand-in for the Sello database on SQL Server: only the columns that Form1 reads and writes.
CREATE TABLE reg__Registration (reg_Id int PRIMARY KEY, reg_Username varchar(50));
CREATE TABLE it__Item (it_Id int PRIMARY KEY, it_ExternalItemId int);
CREATE TABLE au__Auction (
  au_Id serial PRIMARY KEY, au_Number bigint, au_RegId int, au_ProductId int, au_State int,
  au_EndDate timestamp, au_Fee numeric(19, 4) NOT NULL DEFAULT 0, au_Commission numeric(19, 4) NOT NULL DEFAULT 0);
