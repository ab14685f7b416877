-- The orders that ACDS shows. storeid holds the order's state: '' cooking, 可取餐 ready,
-- 已取餐 collected.
CREATE TABLE OrderH (
    rno      serial PRIMARY KEY,
    OrderPID text NOT NULL,
    TblName  text,
    TblSeq   integer,
    Remark   text,
    storeid  text DEFAULT '',
    opdate   timestamp NULL,
    billtime text DEFAULT '',
    upddate  timestamp
);
