-- Stores, products and received stock transfers, with the three procedures that the transfer-in
-- print reads. Each procedure returns its result as XML text, or NULL when nothing matches.
CREATE TABLE store (
    storecode integer PRIMARY KEY,
    storename varchar(100) NOT NULL,
    storebrandname varchar(100),
    address1 varchar(100),
    address2 varchar(100),
    address3 varchar(100),
    cityname varchar(50),
    pincode varchar(10),
    email varchar(100),
    landline varchar(20),
    tinnumber varchar(20),
    precision integer NOT NULL DEFAULT 2,
    quantityprecision integer NOT NULL DEFAULT 0
);

CREATE TABLE product (
    productcode varchar(20) PRIMARY KEY,
    productname varchar(100) NOT NULL,
    eancode varchar(20),
    unitdescription varchar(20)
);

CREATE TABLE transferin (
    storecode integer NOT NULL REFERENCES store,
    transferindate date NOT NULL,
    transferinnumber integer NOT NULL,
    fromstorecode integer NOT NULL REFERENCES store,
    PRIMARY KEY (storecode, transferindate, transferinnumber)
);

CREATE TABLE transferindetail (
    storecode integer NOT NULL,
    transferindate date NOT NULL,
    transferinnumber integer NOT NULL,
    sno integer NOT NULL,
    productcode varchar(20) NOT NULL REFERENCES product,
    quantity integer NOT NULL,
    mrp numeric(12, 2) NOT NULL,
    PRIMARY KEY (storecode, transferindate, transferinnumber, sno),
    FOREIGN KEY (storecode, transferindate, transferinnumber) REFERENCES transferin ON UPDATE CASCADE
);

CREATE FUNCTION ssp_GetStoreDetails4PrintOut(storecode integer) RETURNS text AS $$
    SELECT xmlelement(name "StoreDetails", xmlelement(name "Store", xmlattributes(
        s.storename AS "StoreName", s.storebrandname AS "StoreBrandName",
        coalesce(s.address1, '') AS "Address1", coalesce(s.address2, '') AS "Address2",
        coalesce(s.address3, '') AS "Address3", coalesce(s.cityname, '') AS "CityName",
        coalesce(s.pincode, '') AS "Pincode", coalesce(s.email, '') AS "Email",
        coalesce(s.landline, '') AS "LandLine", coalesce(s.tinnumber, '') AS "TINNumber")))::text
    FROM store s WHERE s.storecode = ssp_GetStoreDetails4PrintOut.storecode
$$ LANGUAGE sql STABLE;

CREATE FUNCTION ssp_GetTransferInCopyHeader4Print(fdate timestamp, gnumber integer, fscode integer, scode integer)
RETURNS text AS $$
    SELECT xmlelement(name "TransferInCopy", xmlelement(name "TransferIn", xmlattributes(
        h.transferindate AS "TransferInDate", h.transferinnumber AS "TransferInNumber",
        sum(d.quantity) AS "NetQuantity", sum(d.quantity * d.mrp) AS "MRPValue")))::text
    FROM transferin h JOIN transferindetail d USING (storecode, transferindate, transferinnumber)
    WHERE h.transferindate = fdate::date AND h.transferinnumber = gnumber
      AND h.fromstorecode = fscode AND h.storecode = scode
    GROUP BY h.transferindate, h.transferinnumber
$$ LANGUAGE sql STABLE;

CREATE FUNCTION ssp_TransferInCopyDetailXML(gdate timestamp, gnumber integer, fscode integer, scode integer)
RETURNS text AS $$
    SELECT xmlelement(name "TransferInCopyDetail", xmlagg(xmlelement(name "ProductDetail", xmlattributes(
        d.sno AS "SNo", p.productname AS "ProductName", p.productcode AS "ProductCode",
        coalesce(p.eancode, '') AS "EANCode", coalesce(p.unitdescription, '') AS "UnitDescription",
        d.quantity AS "Quantity", d.mrp AS "MRP", d.quantity * d.mrp AS "NetAmount")) ORDER BY d.sno))::text
    FROM transferin h JOIN transferindetail d USING (storecode, transferindate, transferinnumber)
    JOIN product p USING (productcode)
    WHERE h.transferindate = gdate::date AND h.transferinnumber = gnumber
      AND h.fromstorecode = fscode AND h.storecode = scode
    HAVING count(*) > 0
$$ LANGUAGE sql STABLE;
