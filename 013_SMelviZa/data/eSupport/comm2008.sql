-- Template eSupport\comm2008.mdb (SQLite file, as the Jet stand-in reads it): commodity_master as DataDef.CreateDatabase("YEARDATA", "ALL") creates it.
create table commodity_master ([comid] double,[Hsncode] text,[comdesc] text,[percent] double,[depid] text,[schno] integer,[ATax] double);
