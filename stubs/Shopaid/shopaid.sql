-- Stand-in for the host's database: the tables that the internal sales print reads, its stored
-- procedures as functions, and a few sample rows (the sample bill: store 1, 2026-08-01, series IS,
-- number 1).

CREATE TABLE Setup (ClientName text NOT NULL);

CREATE TABLE Store (
    StoreCode integer PRIMARY KEY,
    StoreBrandName text, Address1 text, Address2 text, Address3 text, Pincode text,
    LandLine text, TINNumber text, CSTNumber text,
    Precision text NOT NULL -- a .NET format string such as {0:0.00}
);

CREATE TABLE InternalSalesHeader (
    BillDate date, BillSeries text, BillNumber integer, StoreCode integer,
    TransId integer NOT NULL,
    CustomerName text, Address1 text, Address2 text, Address3 text, AdditionalInformation text,
    GrossAmount numeric(14,4), TotalVAT numeric(14,4), BillAmount numeric(14,4),
    PRIMARY KEY (BillDate, BillSeries, BillNumber, StoreCode)
);

CREATE TABLE InternalSalesItem (
    BillDate date, BillSeries text, BillNumber integer, StoreCode integer, LineNumber integer,
    ProductCode text, ProductName text, SaleUnit text,
    Quantity numeric(14,3), Price numeric(14,4), GrossAmount numeric(14,4),
    Tax numeric(6,2), TaxAmount numeric(14,4), TransactionAmount numeric(14,4),
    PRIMARY KEY (BillDate, BillSeries, BillNumber, StoreCode, LineNumber),
    FOREIGN KEY (BillDate, BillSeries, BillNumber, StoreCode) REFERENCES InternalSalesHeader ON DELETE CASCADE
);

CREATE TABLE OptionParameter (
    ParameterID integer PRIMARY KEY, ParameterKey text UNIQUE NOT NULL, ParameterValue text,
    IsStoreSpecific boolean NOT NULL DEFAULT false
);

CREATE TABLE Option4Store (
    OptionGroupID integer, ParameterID integer REFERENCES OptionParameter, StoreCode integer,
    StoreSpecificValue text,
    PRIMARY KEY (OptionGroupID, ParameterID, StoreCode)
);

-- The store's details, every attribute present (empty where blank), or an error text.
CREATE FUNCTION ssp_GetStoreDetails4PrintOut(p_store integer) RETURNS text LANGUAGE sql AS $$
    SELECT coalesce((
        SELECT xmlelement(name "StoreDetails", xmlelement(name "Store", xmlattributes(
            coalesce(s.StoreBrandName, '') AS "StoreBrandName", coalesce(s.Address1, '') AS "Address1",
            coalesce(s.Address2, '') AS "Address2", coalesce(s.Address3, '') AS "Address3",
            coalesce(s.Pincode, '') AS "Pincode", coalesce(s.LandLine, '') AS "LandLine",
            coalesce(s.TINNumber, '') AS "TINNumber", coalesce(s.CSTNumber, '') AS "CSTNumber",
            s.Precision AS "Precision")))::text
        FROM Store s WHERE s.StoreCode = p_store),
        'No store details for store ' || p_store)
$$;

-- The header of the bill that date, series, number and store select, or an error text.
CREATE FUNCTION ssp_GetInternalSalesHeader4Print(p_date timestamp, p_series text, p_number integer, p_store integer)
RETURNS text LANGUAGE sql AS $$
    SELECT coalesce((SELECT xmlelement(name "BillInfo", xmlelement(name "BillHeader", xmlattributes(
        h.TransId AS "TransId", coalesce(h.CustomerName, '') AS "CustomerName",
        coalesce(h.Address1, '') AS "Address1", coalesce(h.Address2, '') AS "Address2",
        coalesce(h.Address3, '') AS "Address3", h.BillNumber AS "BillNumber",
        to_char(h.BillDate, 'DD/MM/YYYY') AS "BillDate",
        coalesce(h.AdditionalInformation, '') AS "AdditionalInformation",
        h.GrossAmount AS "GrossAmount", h.TotalVAT AS "TotalVAT", h.BillAmount AS "BillAmount")))::text
    FROM InternalSalesHeader h
    WHERE h.BillDate = p_date::date AND h.BillSeries = p_series AND h.BillNumber = p_number AND h.StoreCode = p_store),
        'No bill ' || p_series || '/' || p_number || ' of ' || to_char(p_date, 'DD/MM/YYYY') || ' for store ' || p_store)
$$;

-- The items of that bill, in line order.
CREATE FUNCTION ssp_GetInternalSalesDetail4Print(p_date timestamp, p_series text, p_number integer, p_store integer)
RETURNS TABLE ("ProductCode" text, "ProductName" text, "SaleUnit" text, "Quantity" numeric, "Price" numeric,
    "GrossAmount" numeric, "Tax" numeric, "TaxAmount" numeric, "TransactionAmount" numeric)
LANGUAGE sql AS $$
    SELECT i.ProductCode, i.ProductName, i.SaleUnit, i.Quantity, i.Price, i.GrossAmount, i.Tax, i.TaxAmount, i.TransactionAmount
    FROM InternalSalesItem i
    WHERE i.BillDate = p_date::date AND i.BillSeries = p_series AND i.BillNumber = p_number AND i.StoreCode = p_store
    ORDER BY i.LineNumber
$$;

INSERT INTO Setup VALUES ('Sample Retail Ltd');

INSERT INTO Store VALUES (1, 'Sample Mart', '12 Market Road', 'Block B', 'Springfield', '560001',
    '080-2345678', '29AB1234', 'CST-7788', '{0:0.00}');

INSERT INTO InternalSalesHeader VALUES ('2026-08-01', 'IS', 1, 1, 55, 'North Branch', '4 Lake View',
    'Ring Road', 'Northtown', 'INV-1001 01/08/2026', 167.5, 8.375, 175.875);

INSERT INTO InternalSalesItem VALUES
    ('2026-08-01', 'IS', 1, 1, 1, 'P100', 'Basmati Rice 5kg', 'BAG', 2, 45.5, 91, 5, 4.55, 95.55),
    ('2026-08-01', 'IS', 1, 1, 2, 'P200', 'Sunflower Oil 1l', 'BTL', 3, 18, 54, 5, 2.7, 56.7),
    ('2026-08-01', 'IS', 1, 1, 3, 'P300', 'Tea Dust 250g', 'PKT', 1, 22.5, 22.5, 5, 1.125, 23.625);

INSERT INTO OptionParameter VALUES (1, 'BillHeaderMessage1', 'Thank you', false);
