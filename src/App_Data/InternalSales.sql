-- The internal sales that the print formats read: the stores, each sale (its key, and the store
-- that it goes to) and its product lines. Store text is never NULL, as the print compares it with ''.
CREATE TABLE IF NOT EXISTS Store (
    StoreCode integer PRIMARY KEY,
    StoreBrandName varchar(100) NOT NULL DEFAULT '',
    StoreName varchar(100) NOT NULL DEFAULT '',
    Address1 varchar(100) NOT NULL DEFAULT '',
    Address2 varchar(100) NOT NULL DEFAULT '',
    Address3 varchar(100) NOT NULL DEFAULT '',
    CityName varchar(50) NOT NULL DEFAULT '',
    PinCode varchar(10) NOT NULL DEFAULT '',
    TINNumber varchar(20) NOT NULL DEFAULT ''
);

CREATE TABLE IF NOT EXISTS InternalSale (
    StoreCode integer NOT NULL REFERENCES Store,
    BillDate date NOT NULL,
    BillSeries varchar(10) NOT NULL,
    BillNumber integer NOT NULL,
    ToStoreCode integer NOT NULL REFERENCES Store,
    PRIMARY KEY (StoreCode, BillDate, BillSeries, BillNumber)
);

CREATE TABLE IF NOT EXISTS InternalSaleLine (
    StoreCode integer NOT NULL,
    BillDate date NOT NULL,
    BillSeries varchar(10) NOT NULL,
    BillNumber integer NOT NULL,
    SNo integer NOT NULL,
    ProductName varchar(100) NOT NULL,
    UnitDescription varchar(20) NOT NULL DEFAULT '',
    Quantity numeric(12, 3) NOT NULL,
    PriceWS numeric(12, 2) NOT NULL,
    Tax varchar(20) NOT NULL,
    TaxAmount numeric(12, 2) NOT NULL,
    BillAmount numeric(12, 2) NOT NULL,
    TransactionAmount numeric(12, 2) NOT NULL,
    PRIMARY KEY (StoreCode, BillDate, BillSeries, BillNumber, SNo),
    FOREIGN KEY (StoreCode, BillDate, BillSeries, BillNumber) REFERENCES InternalSale ON DELETE CASCADE
);
