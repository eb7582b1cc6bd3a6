-- The shop's tables and stored functions that the purchase order print reads. Safe to load twice.

CREATE TABLE IF NOT EXISTS stores (
    store_code      integer PRIMARY KEY,
    brand_name      text,
    address1        text,
    address2        text,
    address3        text,
    city_code       integer,
    city_name       text,
    pincode         text,
    email           text,
    landline        text,
    mobile          text,
    gst_number      text,
    precision       integer NOT NULL DEFAULT 2
);

CREATE TABLE IF NOT EXISTS suppliers (
    supplier_code   text PRIMARY KEY,
    supplier_name   text,
    address1        text,
    address2        text,
    address3        text,
    city_code       integer,
    city_name       text,
    pincode         text,
    landline        text,
    mobile          text,
    gst_number      text
);

-- One order: a pending order and the approved one may share store, date, series and number.
CREATE TABLE IF NOT EXISTS po_headers (
    store_code      integer NOT NULL,
    po_date         date NOT NULL,
    po_series       text NOT NULL,
    po_number       integer NOT NULL,
    is_pending      boolean NOT NULL,
    supplier_code   text NOT NULL,
    total_qty       numeric NOT NULL DEFAULT 0,
    sub_total       numeric NOT NULL DEFAULT 0,
    total_vat       numeric NOT NULL DEFAULT 0,
    total_amount    numeric NOT NULL DEFAULT 0,
    validity        integer NOT NULL DEFAULT 0,
    PRIMARY KEY (store_code, po_date, po_series, po_number, is_pending)
);

CREATE TABLE IF NOT EXISTS po_lines (
    store_code          integer NOT NULL,
    po_date             date NOT NULL,
    po_series           text NOT NULL,
    po_number           integer NOT NULL,
    is_pending          boolean NOT NULL,
    line_number         integer NOT NULL,
    product_name        text NOT NULL DEFAULT '',
    ean_code            text NOT NULL DEFAULT '',
    hsn_code            text NOT NULL DEFAULT '',
    size                text NOT NULL DEFAULT '',
    color               text NOT NULL DEFAULT '',
    quantity            numeric NOT NULL DEFAULT 0,
    purchase_price      numeric NOT NULL DEFAULT 0,
    base_value          numeric NOT NULL DEFAULT 0,
    purchase_tax_code   integer NOT NULL,
    tax_description     text NOT NULL DEFAULT '',
    vat                 numeric NOT NULL DEFAULT 0,
    net_amount          numeric NOT NULL DEFAULT 0,
    PRIMARY KEY (store_code, po_date, po_series, po_number, is_pending, line_number),
    FOREIGN KEY (store_code, po_date, po_series, po_number, is_pending)
        REFERENCES po_headers ON DELETE CASCADE
);

-- <StoreDetails><Store .../></StoreDetails>, every attribute present, or "Store Not Found".
CREATE OR REPLACE FUNCTION ssp_GetStoreDetails4PrintOut(p_store_code integer) RETURNS text
LANGUAGE sql STABLE AS $$
    SELECT COALESCE((
        SELECT xmlelement(name "StoreDetails", xmlelement(name "Store", xmlattributes(
            precision AS "Precision",
            COALESCE(brand_name, '') AS "StoreBrandName",
            COALESCE(address1, '') AS "Address1",
            COALESCE(address2, '') AS "Address2",
            COALESCE(address3, '') AS "Address3",
            COALESCE(city_code, 0) AS "City",
            COALESCE(city_name, '') AS "CityName",
            COALESCE(pincode, '') AS "Pincode",
            COALESCE(email, '') AS "Email",
            COALESCE(landline, '') AS "LandLine",
            COALESCE(mobile, '') AS "Mobile",
            COALESCE(gst_number, '') AS "GSTNumber")))::text
        FROM stores WHERE store_code = p_store_code), 'Store Not Found')
$$;

-- <SupplierDetails><Supplier .../></SupplierDetails>, every attribute present, or "Supplier Not Found".
CREATE OR REPLACE FUNCTION ssp_GetSupplierDetails4PrintOut(p_supplier_code text) RETURNS text
LANGUAGE sql STABLE AS $$
    SELECT COALESCE((
        SELECT xmlelement(name "SupplierDetails", xmlelement(name "Supplier", xmlattributes(
            COALESCE(supplier_name, '') AS "SupplierName",
            COALESCE(address1, '') AS "SPAddress1",
            COALESCE(address2, '') AS "SPAddress2",
            COALESCE(address3, '') AS "SPAddress3",
            COALESCE(city_code, 0) AS "City",
            COALESCE(city_name, '') AS "CityName",
            COALESCE(pincode, '') AS "Pincode",
            COALESCE(landline, '') AS "SPLandLine",
            COALESCE(mobile, '') AS "SPMobile",
            COALESCE(gst_number, '') AS "GSTNumber")))::text
        FROM suppliers WHERE supplier_code = p_supplier_code), 'Supplier Not Found')
$$;
