-- Stand-in for the shop's database (SQL Server, not here), in PostgreSQL: the stores, suppliers,
-- order headers and order lines in their plainest form, and the two stored procedures the
-- plug-in calls, each returning its XML as text. Loading it again starts from empty tables.
DROP FUNCTION IF EXISTS ssp_GetStoreDetails4PrintOut(integer);
DROP FUNCTION IF EXISTS ssp_GetSupplierDetails4PrintOut(text);
DROP TABLE IF EXISTS po_line, po_header, suppliers, stores;

CREATE TABLE stores (
    store_code       integer PRIMARY KEY,
    decimals         integer NOT NULL DEFAULT 2,
    store_brand_name text,
    address1         text,
    address2         text,
    address3         text,
    city             integer NOT NULL DEFAULT 0,
    city_name        text,
    pincode          text,
    email            text,
    landline         text,
    mobile           text,
    tin_number       text,
    cst_number       text
);

CREATE TABLE suppliers (
    supplier_code text PRIMARY KEY,
    supplier_name text,
    sp_address1   text,
    sp_address2   text,
    sp_address3   text,
    sp_landline   text,
    sp_mobile     text,
    cst_number    text,
    tin_number    text
);

CREATE TABLE po_header (
    store_code           integer NOT NULL,
    po_series            text NOT NULL,
    po_number            integer NOT NULL,
    po_date              date NOT NULL,
    pending              boolean NOT NULL DEFAULT false,
    supplier_code        text NOT NULL,
    transaction_validity integer NOT NULL DEFAULT 0,
    PRIMARY KEY (store_code, po_series, po_number)
);

CREATE TABLE po_line (
    store_code              integer NOT NULL,
    po_series               text NOT NULL,
    po_number               integer NOT NULL,
    line_no                 integer NOT NULL,
    brand_name              text,
    ean_code                text,
    alternate_product_codes text,
    product_name            text,
    gender                  text,
    size                    text,
    color                   text,
    purchase_price          numeric(14, 4) NOT NULL DEFAULT 0,
    stock_ordered           integer NOT NULL DEFAULT 0,
    net_amount              numeric(14, 4) NOT NULL DEFAULT 0,
    vat                     numeric(14, 4) NOT NULL DEFAULT 0,
    purchase_tax_code       integer NOT NULL,
    tax_description         text,
    department_class        text NOT NULL DEFAULT '',
    PRIMARY KEY (store_code, po_series, po_number, line_no),
    FOREIGN KEY (store_code, po_series, po_number) REFERENCES po_header ON DELETE CASCADE
);

-- <StoreDetails><Store .../></StoreDetails> with every attribute, or a plain message for an unknown store.
CREATE FUNCTION ssp_GetStoreDetails4PrintOut(p_store_code integer) RETURNS text LANGUAGE sql STABLE AS $$
    SELECT COALESCE((
        SELECT xmlelement(name "StoreDetails", xmlelement(name "Store", xmlattributes(
            s.decimals AS "Precision", COALESCE(s.store_brand_name, '') AS "StoreBrandName",
            COALESCE(s.address1, '') AS "Address1", COALESCE(s.address2, '') AS "Address2",
            COALESCE(s.address3, '') AS "Address3", s.city AS "City", COALESCE(s.city_name, '') AS "CityName",
            COALESCE(s.pincode, '') AS "Pincode", COALESCE(s.email, '') AS "Email",
            COALESCE(s.landline, '') AS "LandLine", COALESCE(s.mobile, '') AS "Mobile",
            COALESCE(s.tin_number, '') AS "TINNumber", COALESCE(s.cst_number, '') AS "CSTNumber")))::text
        FROM stores s WHERE s.store_code = p_store_code),
        'Store ' || p_store_code || ' not found');
$$;

-- <SupplierDetails><Supplier .../></SupplierDetails> with every attribute; an unknown supplier
-- raises no_data_found, which the helper turns into SupplierNotFoundException.
CREATE FUNCTION ssp_GetSupplierDetails4PrintOut(p_supplier_code text) RETURNS text LANGUAGE plpgsql STABLE AS $$
DECLARE
    result text;
BEGIN
    SELECT xmlelement(name "SupplierDetails", xmlelement(name "Supplier", xmlattributes(
            COALESCE(p.supplier_name, '') AS "SupplierName", COALESCE(p.sp_address1, '') AS "SPAddress1",
            COALESCE(p.sp_address2, '') AS "SPAddress2", COALESCE(p.sp_address3, '') AS "SPAddress3",
            COALESCE(p.sp_landline, '') AS "SPLandLine", COALESCE(p.sp_mobile, '') AS "SPMobile",
            COALESCE(p.cst_number, '') AS "TDCSTNumber", COALESCE(p.tin_number, '') AS "TDTINNumber")))::text
        INTO result
        FROM suppliers p WHERE p.supplier_code = p_supplier_code;
    IF result IS NULL THEN
        RAISE EXCEPTION 'Supplier % not found', p_supplier_code USING ERRCODE = 'no_data_found';
    END IF;
    RETURN result;
END
$$;
