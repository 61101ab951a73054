-- Schema of the Indent Wise Search page: the item master and the items of each indent.
CREATE TABLE ITEM_MASTER (
    ITC_CODE integer PRIMARY KEY,
    ITC_DESC varchar(200) NOT NULL
);

CREATE TABLE INDENT_ITEM (
    INN_SLNO     integer NOT NULL,            -- serial number of the indent
    INN_LINE     integer NOT NULL,
    INN_ITC_CODE integer NOT NULL REFERENCES ITEM_MASTER (ITC_CODE),
    INN_QTY      numeric(12, 2) NOT NULL,
    INN_RATE     numeric(12, 2) NOT NULL,
    INN_PONO     varchar(20),                 -- purchase-order number
    QU_NO        varchar(20),                 -- quotation number
    PRIMARY KEY (INN_SLNO, INN_LINE)
);
