-- 購入記録 (N4Kounyu.db): one row a ticket.
CREATE TABLE kounyu (
    ID           INTEGER PRIMARY KEY AUTOINCREMENT,
    購入回数     INTEGER,
    NUM          TEXT(4),
    購入パターン TEXT(50),
    口数         INTEGER DEFAULT 1,
    当選         TEXT(50),
    当選金額     INTEGER
);
