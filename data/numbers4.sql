-- 抽選結果 (Numbers4.db): one row a draw, TIMES being the draw number.
CREATE TABLE numbers4 (
    TIMES      INTEGER PRIMARY KEY,
    DATE       DATETIME NOT NULL,
    NUMBER     TEXT(4) NOT NULL,
    NUM1       INTEGER,
    NUM2       INTEGER,
    NUM3       INTEGER,
    NUM4       INTEGER,
    SUM        INTEGER,
    ODD        INTEGER,
    NUM_STRAIG INTEGER,
    MONEY_STRA INTEGER,
    NUM_BOX    INTEGER,
    MONEY_BOX  INTEGER,
    NUM_SSTRAI INTEGER,
    MONEY_SSTR INTEGER,
    NUM_SBOX   INTEGER,
    MONEY_SBOX INTEGER
);
