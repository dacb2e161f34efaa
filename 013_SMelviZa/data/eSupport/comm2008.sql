-- Template eSupport\comm2008.mdb (SQLite file, as the Jet stand-in reads it): commodity_master as DataDef.CreateDatabase("YEARDATA", "ALL") creates it,
-- with ATax, which GetRefCode reads, and the default rates 4987 to 5000 that ComDefault adds where they are missing (its
-- inserts give six values, one for each column but ATax, and Jet refuses them in a table of seven).
create table commodity_master ([comid] double,[Hsncode] text,[comdesc] text,[percent] double,[depid] text,[schno] integer,[ATax] double);
insert into commodity_master values(4987,' ','TAX FREE COMMODITY',0,'TF',1,0);
insert into commodity_master values(4988,' ','1% COMMODITY',1,'TAX',2,0);
insert into commodity_master values(4989,' ','4% COMMODITY',4,'TAX',2,0);
insert into commodity_master values(4990,' ','12.5% COMMODITY',12.5,'TAX',2,0);
insert into commodity_master values(4991,' ','13% COMMODITY',13,'TAX',2,0);
insert into commodity_master values(4992,' ','15% COMMODITY',15,'TAX',2,0);
insert into commodity_master values(4993,' ','16% COMMODITY',16,'TAX',2,0);
insert into commodity_master values(4994,' ','20% COMMODITY',20,'TAX',2,0);
insert into commodity_master values(4995,' ','24% COMMODITY',24,'TAX',2,0);
insert into commodity_master values(4996,' ','25% COMMODITY',25,'TAX',2,0);
insert into commodity_master values(4997,' ','26% COMMODITY',26,'TAX',2,0);
insert into commodity_master values(4998,' ','30% COMMODITY',30,'TAX',2,0);
insert into commodity_master values(4999,' ','38% COMMODITY',38,'TAX',2,0);
insert into commodity_master values(5000,' ','60% COMMODITY',60,'TAX',2,0);
