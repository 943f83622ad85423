-- Stand-in for the host application's SQL Server database: the tables that the replacements in
-- stubs/ read, the two store procedures CreatePrint calls (as PostgreSQL functions) and one
-- sample order. prepare-db.sh loads it; loading it again starts from the sample afresh.

SET client_min_messages = warning;

DROP FUNCTION IF EXISTS ssp_GetStoreDetails4PrintOut(integer);
DROP FUNCTION IF EXISTS ssp_GetSupplierDetails4PrintOut(text);
DROP TABLE IF EXISTS poitem, purchaseorder, supplier, storeoption, websetting, store, setup;

CREATE TABLE setup (clientname text NOT NULL);

CREATE TABLE store (
    storecode integer PRIMARY KEY,
    storebrandname text, address1 text, address2 text, address3 text, cityname text, pincode text,
    landline text, mobile text, tinnumber text, cstnumber text,
    precision integer NOT NULL DEFAULT 2
);

CREATE TABLE websetting (
    storecode integer, optionname text, optionvalue text NOT NULL,
    PRIMARY KEY (storecode, optionname)
);

CREATE TABLE storeoption (
    groupcode integer, optioncode integer, storecode integer, optionvalue text NOT NULL,
    PRIMARY KEY (groupcode, optioncode, storecode)
);

CREATE TABLE supplier (
    suppliercode text PRIMARY KEY,
    suppliername text, spaddress1 text, spaddress2 text, spaddress3 text, spcityname text, sppincode text,
    splandline text, spmobile text, tdtinnumber text, tdcstnumber text,
    povaliditydays integer NOT NULL DEFAULT 0,
    podleadtime integer
);

CREATE TABLE purchaseorder (
    storecode integer, podate date, poseries text, ponumber integer, ispending boolean,
    suppliercode text NOT NULL,
    transactionvalidity boolean NOT NULL DEFAULT false,
    remarks text NOT NULL DEFAULT '',
    PRIMARY KEY (storecode, podate, poseries, ponumber, ispending)
);

CREATE TABLE poitem (
    storecode integer, podate date, poseries text, ponumber integer, ispending boolean,
    sno integer,
    eancode text NOT NULL DEFAULT '', productcode text NOT NULL, productname text NOT NULL,
    stockordered numeric NOT NULL, unitdescription text NOT NULL DEFAULT '',
    landingrate numeric NOT NULL DEFAULT 0, purchaseprice numeric NOT NULL, vat numeric NOT NULL DEFAULT 0,
    taxdescription text NOT NULL DEFAULT '', mrp numeric NOT NULL DEFAULT 0,
    PRIMARY KEY (storecode, podate, poseries, ponumber, ispending, sno),
    FOREIGN KEY (storecode, podate, poseries, ponumber, ispending) REFERENCES purchaseorder ON DELETE CASCADE
);

-- <StoreDetails><Store .../></StoreDetails>, or only the empty root for an unknown store.
CREATE FUNCTION ssp_GetStoreDetails4PrintOut(p_storecode integer) RETURNS text LANGUAGE sql STABLE AS $$
    SELECT xmlelement(name "StoreDetails", (
        SELECT xmlelement(name "Store", xmlattributes(
            coalesce(storebrandname, '') AS "StoreBrandName", coalesce(address1, '') AS "Address1",
            coalesce(address2, '') AS "Address2", coalesce(address3, '') AS "Address3",
            coalesce(cityname, '') AS "CityName", coalesce(pincode, '') AS "Pincode",
            coalesce(landline, '') AS "LandLine", coalesce(mobile, '') AS "Mobile",
            coalesce(tinnumber, '') AS "TINNumber", coalesce(cstnumber, '') AS "CSTNumber"))
        FROM store WHERE storecode = p_storecode))::text
$$;

-- <SupplierDetails><Supplier .../></SupplierDetails>, or only the empty root for an unknown supplier.
CREATE FUNCTION ssp_GetSupplierDetails4PrintOut(p_suppliercode text) RETURNS text LANGUAGE sql STABLE AS $$
    SELECT xmlelement(name "SupplierDetails", (
        SELECT xmlelement(name "Supplier", xmlattributes(
            suppliercode AS "SupplierCode", coalesce(suppliername, '') AS "SupplierName",
            coalesce(spaddress1, '') AS "SPAddress1", coalesce(spaddress2, '') AS "SPAddress2",
            coalesce(spaddress3, '') AS "SPAddress3", coalesce(spcityname, '') AS "SPCityName",
            coalesce(sppincode, '') AS "SPPinCode", coalesce(splandline, '') AS "SPLandLine",
            coalesce(spmobile, '') AS "SPMobile", coalesce(tdtinnumber, '') AS "TDTINNumber",
            coalesce(tdcstnumber, '') AS "TDCSTNumber", povaliditydays AS "POValidityDays",
            coalesce(podleadtime::text, '') AS "PODLeadTime"))
        FROM supplier WHERE suppliercode = p_suppliercode))::text
$$;

-- The sample order: store 7, supplier S001, order PO125 of 2026-12-01 with three items.
INSERT INTO setup VALUES ('Sample Retail Ltd');
INSERT INTO store VALUES (7, 'Northgate Market', '12 Market Road', 'Block B', 'Riverside', 'Chennai', '600001',
    '044-2345678', '9876543210', 'TIN33001122', 'CST4455', 2);
INSERT INTO websetting VALUES (7, 'Precision4Quantity', '2'), (7, 'Precision4Cost', '2');
INSERT INTO storeoption VALUES (1, 118, 7, '1'), (1, 119, 7, 'original');
INSERT INTO supplier VALUES ('S001', 'Harbor Foods Pvt Ltd', '4 Dock Street', 'Industrial Estate', '', 'Chennai', '600020',
    '044-5550001', '', 'TIN33998877', 'CST7788', 15, 30);
INSERT INTO purchaseorder VALUES (7, '2026-12-01', 'PO', 125, false, 'S001', true, 'Deliver before noon');
INSERT INTO poitem VALUES
    (7, '2026-12-01', 'PO', 125, false, 1, '8901234500011', 'P1001', 'Basmati Rice 5kg', 10, 'BAG', 410, 400, 5, 'VAT 5%', 450),
    (7, '2026-12-01', 'PO', 125, false, 2, '8901234500028', 'P1002', 'Sunflower Oil 1L', 24, 'BTL', 118.5, 115, 5, 'VAT 5%', 135),
    (7, '2026-12-01', 'PO', 125, false, 3, '8901234500035', 'P1003', 'Dish Soap 500ml', 12, 'PCS', 52, 50, 12.5, 'VAT 12.5%', 60);
