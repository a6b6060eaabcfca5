-- The shop's database in PostgreSQL: the tables and the stored functions that the internal
-- purchase invoice reads. Each function returns its XML as text, or an error text when there is
-- nothing to read. The script can be loaded again over an existing database.

CREATE TABLE IF NOT EXISTS stores (
    store_code       integer PRIMARY KEY,
    store_name       varchar(100) NOT NULL,
    store_brand_name varchar(100) NOT NULL DEFAULT '',
    address1         varchar(100) NOT NULL DEFAULT '',
    address2         varchar(100) NOT NULL DEFAULT '',
    address3         varchar(100) NOT NULL DEFAULT '',
    city_name        varchar(50)  NOT NULL DEFAULT '',
    pincode          varchar(10)  NOT NULL DEFAULT '',
    email            varchar(100) NOT NULL DEFAULT '',
    land_line        varchar(30)  NOT NULL DEFAULT '',
    fax              varchar(30)  NOT NULL DEFAULT '',
    tin_number       varchar(30)  NOT NULL DEFAULT '',
    cst_number       varchar(30)  NOT NULL DEFAULT ''
);

CREATE TABLE IF NOT EXISTS store_options (
    store_code   integer      NOT NULL REFERENCES stores ON DELETE CASCADE,
    option_key   varchar(50)  NOT NULL,
    option_value varchar(200) NOT NULL,
    PRIMARY KEY (store_code, option_key)
);

-- An internal purchase bill: goods received by store_code from the store supplier_code (0: none).
CREATE TABLE IF NOT EXISTS ip_bills (
    store_code     integer        NOT NULL REFERENCES stores ON DELETE CASCADE,
    bill_date      date           NOT NULL,
    bill_series    varchar(10)    NOT NULL,
    bill_number    integer        NOT NULL,
    supplier_code  integer        NOT NULL DEFAULT 0,
    grn_date       date           NOT NULL,
    invoice_date   date           NOT NULL,
    invoice_number varchar(30)    NOT NULL DEFAULT '',
    remarks        varchar(200)   NOT NULL DEFAULT '',
    gross_amount   numeric(18, 2) NOT NULL,
    rod            numeric(18, 2) NOT NULL DEFAULT 0,
    invoice_amount numeric(18, 2) NOT NULL,
    PRIMARY KEY (store_code, bill_date, bill_series, bill_number)
);

CREATE TABLE IF NOT EXISTS ip_bill_lines (
    store_code   integer        NOT NULL,
    bill_date    date           NOT NULL,
    bill_series  varchar(10)    NOT NULL,
    bill_number  integer        NOT NULL,
    sno          integer        NOT NULL,
    product_code varchar(30)    NOT NULL,
    product_name varchar(100)   NOT NULL,
    units        varchar(10)    NOT NULL DEFAULT '',
    qty          numeric(18, 3) NOT NULL,
    ptax         numeric(5, 2)  NOT NULL DEFAULT 0,
    rate         numeric(18, 2) NOT NULL,
    amount       numeric(18, 2) NOT NULL,
    total_tax    numeric(18, 2) NOT NULL DEFAULT 0,
    PRIMARY KEY (store_code, bill_date, bill_series, bill_number, sno),
    FOREIGN KEY (store_code, bill_date, bill_series, bill_number) REFERENCES ip_bills ON DELETE CASCADE
);

CREATE OR REPLACE FUNCTION ssp_BillCopyHeader4Print(gDate date, gSeries text, gNumber integer, SCode integer)
RETURNS text LANGUAGE sql STABLE AS $$
    SELECT coalesce(
        (SELECT xmlelement(name "BillInfo", xmlelement(name "BillHeader", xmlattributes(
                    b.supplier_code AS "SupplierCode",
                    to_char(b.grn_date, 'DD/MM/YYYY') AS "GRNDate",
                    to_char(b.invoice_date, 'DD/MM/YYYY') AS "InvoiceDate",
                    b.invoice_number AS "InvoiceNumber",
                    b.remarks AS "Remarks",
                    b.gross_amount AS "GrossAmount",
                    b.rod AS "ROD",
                    b.invoice_amount AS "InvoiceAmount")))::text
           FROM ip_bills b
          WHERE b.store_code = SCode AND b.bill_date = gDate
            AND b.bill_series = gSeries AND b.bill_number = gNumber),
        'Internal purchase bill ' || gSeries || gNumber || ' of ' || gDate || ' not found in store ' || SCode);
$$;

CREATE OR REPLACE FUNCTION ssp_BillCopyDetail4Print(gDate date, gSeries text, gNumber integer, SCode integer)
RETURNS text LANGUAGE sql STABLE AS $$
    SELECT coalesce(
        (SELECT xmlelement(name "BillInfo", xmlagg(xmlelement(name "Products", xmlattributes(
                    l.sno AS "SNo",
                    l.product_code AS "ProductCode",
                    l.product_name AS "ProductName",
                    l.units AS "Units",
                    l.qty AS "Qty",
                    l.ptax AS "PTax",
                    l.rate AS "Rate4Adidas",
                    l.amount AS "Amount",
                    l.total_tax AS "TotalTax")) ORDER BY l.sno))::text
           FROM ip_bill_lines l
          WHERE l.store_code = SCode AND l.bill_date = gDate
            AND l.bill_series = gSeries AND l.bill_number = gNumber
         HAVING count(*) > 0),
        'No lines for internal purchase bill ' || gSeries || gNumber || ' of ' || gDate || ' in store ' || SCode);
$$;

CREATE OR REPLACE FUNCTION ssp_GetStoreDetails4PrintOut(StoreCode integer)
RETURNS text LANGUAGE sql STABLE AS $$
    SELECT coalesce(
        (SELECT xmlelement(name "StoreDetails", xmlelement(name "Store", xmlattributes(
                    s.store_name AS "StoreName",
                    s.store_brand_name AS "StoreBrandName",
                    s.address1 AS "Address1",
                    s.address2 AS "Address2",
                    s.address3 AS "Address3",
                    s.city_name AS "CityName",
                    s.pincode AS "Pincode",
                    s.email AS "Email",
                    s.land_line AS "LandLine",
                    s.fax AS "Fax",
                    s.tin_number AS "TINNumber",
                    s.cst_number AS "CSTNumber")))::text
           FROM stores s
          WHERE s.store_code = StoreCode),
        'Store ' || StoreCode || ' not found');
$$;

-- The bill's lines summed by tax rate, a line of text each. Mode names the kind of bill: 2, the
-- internal purchase bill, is the only kind that this database holds.
CREATE OR REPLACE FUNCTION ssp_GetTaxBreakUp(BDate date, BSeries text, BNumber integer, SCode integer, Mode integer)
RETURNS text LANGUAGE sql STABLE AS $$
    SELECT coalesce(string_agg('Tax ' || t.ptax || '% on ' || t.taxable || ' : ' || t.tax, E'\r\n' ORDER BY t.ptax), '')
      FROM (SELECT l.ptax, sum(l.amount) AS taxable, sum(l.total_tax) AS tax
              FROM ip_bill_lines l
             WHERE l.store_code = SCode AND l.bill_date = BDate
               AND l.bill_series = BSeries AND l.bill_number = BNumber
             GROUP BY l.ptax) t;
$$;
