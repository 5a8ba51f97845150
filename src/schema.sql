-- The tables that the Bill Settlement Cancellation page reads.

CREATE TABLE HOSPITALMAST (
    HS_NAME    varchar(100) NOT NULL,
    HS_DECIMAL integer NOT NULL            -- how many decimals amounts show
);
-- The page needs one hospital record.
INSERT INTO HOSPITALMAST (HS_NAME, HS_DECIMAL) VALUES ('Hospital', 2);

CREATE TABLE CUSTOMERMAST (
    CU_CODE varchar(20) PRIMARY KEY,
    CU_NAME varchar(100) NOT NULL
);

-- Bill-settlement receipts.
CREATE TABLE RECPCOLLECTIONMAST (
    RCC_SLNO         serial PRIMARY KEY,
    RC_NO            varchar(20) NOT NULL,  -- receipt#, zero-filled to six characters
    RCD_DATE         date NOT NULL,
    CU_CODE          varchar(20) NOT NULL REFERENCES CUSTOMERMAST,
    RCC_CHQDDNO      varchar(30),
    RCC_NEFTREFNO    varchar(30),
    RCC_AMOUNT       numeric(18, 3) NOT NULL DEFAULT 0,
    RCC_COLLECTEDAMT numeric(18, 3) NOT NULL DEFAULT 0,
    RCC_BALANCE      numeric(18, 3) NOT NULL DEFAULT 0,
    RCC_EXTRAAMT     numeric(18, 3) NOT NULL DEFAULT 0
);

-- The bills that each receipt settles.
CREATE TABLE RECPCOLLECTIONDETL (
    RCC_SLNO integer NOT NULL REFERENCES RECPCOLLECTIONMAST ON DELETE CASCADE,
    BIL_NO   varchar(20) NOT NULL           -- bill#, zero-filled to six characters
);
