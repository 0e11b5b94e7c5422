-- SelriRel database schema. A new database: sqlite3 ims.db < src/Database/schema.sql
-- The program never creates its database; it reads t_Options before DBMigrate.DBUp runs.

CREATE TABLE t_colors (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    Color TEXT NOT NULL UNIQUE,
    Inv_Color TEXT UNIQUE,
    Color_Short TEXT UNIQUE
);

CREATE TABLE t_pricing (
    ID INTEGER PRIMARY KEY,
    desc TEXT,
    sqft_price REAL DEFAULT 0
);
INSERT INTO t_pricing (ID, desc) VALUES (1, 'Stateside'), (2, 'Container');

CREATE TABLE t_items (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    ColorID INTEGER,
    Width REAL DEFAULT 0,
    Height REAL DEFAULT 0,
    MinOnHand INTEGER DEFAULT 0,
    Description TEXT,
    QtyOnHand INTEGER DEFAULT 0,
    Deleted INTEGER DEFAULT 0,
    PricingID INTEGER DEFAULT 0,
    UnitPrice REAL DEFAULT 0,
    ExactSize INTEGER DEFAULT 0
);

CREATE TABLE t_items_history (
    ID INTEGER,
    ColorID INTEGER,
    Width REAL,
    Height REAL,
    MinOnHand INTEGER,
    Description TEXT,
    QtyOnHand INTEGER,
    Deleted INTEGER,
    PricingID INTEGER,
    UnitPrice REAL,
    ExactSize INTEGER,
    ChangeID TEXT
);

CREATE TABLE t_ShipMaster (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    Vendor TEXT,
    OrderNum TEXT,
    date DATETIME DEFAULT CURRENT_TIMESTAMP
);

CREATE TABLE t_ShipDetail (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    MasterID INTEGER,
    ItemID INTEGER,
    QTY INTEGER,
    UnitPrice REAL
);

CREATE TABLE t_CountMaster (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    Employee TEXT,
    date DATETIME DEFAULT CURRENT_TIMESTAMP
);

CREATE TABLE t_CountDetail (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    MasterId INTEGER,
    ItemID INTEGER,
    NewQty INTEGER,
    OldQty INTEGER
);

CREATE TABLE t_OrderMaster (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    OrderNumber TEXT NOT NULL UNIQUE,
    DateEntered DATETIME DEFAULT CURRENT_TIMESTAMP,
    InstallDate DATETIME,
    Returns BOOLEAN DEFAULT 0,
    IncludesCustoms BOOLEAN DEFAULT 0,
    OrderNotes TEXT,
    Address TEXT,
    Processed BOOLEAN DEFAULT 0,
    DateProcessed DATETIME,
    ProcessedBy TEXT
);

-- ItemID is -2 for a Custom line and -3 for an HP line; neither has a t_items row.
CREATE TABLE t_OrderDetail (
    ID INTEGER PRIMARY KEY AUTOINCREMENT,
    MasterID INTEGER,
    OrderNumber TEXT,
    ItemID INTEGER,
    Qty INTEGER DEFAULT 1,
    Location TEXT,
    MesWidth REAL,
    MesHeight REAL
);

CREATE TABLE t_Options (
    OptionName TEXT,
    OptionValue TEXT
);

CREATE TABLE t_AppVersion (
    VersionNumber TEXT
);
INSERT INTO t_AppVersion (VersionNumber) VALUES ('115');

-- A part still used by an order, shipment or count cannot be removed: Delete_Item then
-- flags it deleted instead.
CREATE TRIGGER t_items_in_use BEFORE DELETE ON t_items
WHEN EXISTS (SELECT 1 FROM t_OrderDetail WHERE ItemID = OLD.ID)
  OR EXISTS (SELECT 1 FROM t_ShipDetail WHERE ItemID = OLD.ID)
  OR EXISTS (SELECT 1 FROM t_CountDetail WHERE ItemID = OLD.ID)
BEGIN
    SELECT RAISE(ABORT, 'Part is used by orders, shipments or counts');
END;

-- Lines of orders not processed yet, with their install date.
CREATE VIEW v_OpenOrderLines AS
SELECT d.ItemID, d.Qty, m.InstallDate
FROM t_OrderDetail d JOIN t_OrderMaster m ON m.ID = d.MasterID
WHERE m.Processed = 0;

-- One row per part, without what is pending.
CREATE VIEW v_InventoryParts AS
SELECT i.ID AS items_id, c.ID AS colors_id, c.Color AS color, c.Inv_Color AS inv_color,
       i.Width AS width, i.Height AS height, i.MinOnHand AS minonhand,
       i.Description AS description, i.QtyOnHand AS qtyonhand, i.Deleted AS deleted,
       i.ExactSize AS ExactSize, i.UnitPrice AS Cost, ifnull(p.desc, '') AS SourceDesc
FROM t_items i JOIN t_colors c ON c.ID = i.ColorID LEFT JOIN t_pricing p ON p.ID = i.PricingID;

-- The inventory with what open orders need: all of them, or those installing within 7 or 10 days.
CREATE VIEW v_FullInventory AS
SELECT *, qtyonhand - pendqty AS available, max(minonhand - (qtyonhand - pendqty), 0) AS recomended
FROM (SELECT b.*, (SELECT ifnull(sum(o.Qty), 0) FROM v_OpenOrderLines o WHERE o.ItemID = b.items_id) AS pendqty
      FROM v_InventoryParts b);

CREATE VIEW v_FullInventory7Days AS
SELECT *, qtyonhand - pendqty AS available, max(minonhand - (qtyonhand - pendqty), 0) AS recomended
FROM (SELECT b.*, (SELECT ifnull(sum(o.Qty), 0) FROM v_OpenOrderLines o WHERE o.ItemID = b.items_id
                   AND date(o.InstallDate) <= date('now', 'localtime', '+7 days')) AS pendqty
      FROM v_InventoryParts b);

CREATE VIEW v_FullInventory10Days AS
SELECT *, qtyonhand - pendqty AS available, max(minonhand - (qtyonhand - pendqty), 0) AS recomended
FROM (SELECT b.*, (SELECT ifnull(sum(o.Qty), 0) FROM v_OpenOrderLines o WHERE o.ItemID = b.items_id
                   AND date(o.InstallDate) <= date('now', 'localtime', '+10 days')) AS pendqty
      FROM v_InventoryParts b);

CREATE VIEW [Items Query] AS
SELECT i.ID, c.Color, i.Width, i.Height, i.MinOnHand, i.Description, i.QtyOnHand
FROM t_items i JOIN t_colors c ON c.ID = i.ColorID;

CREATE VIEW v_AllOrders AS
SELECT OrderNumber, DateEntered, DateProcessed, Processed, ProcessedBy, InstallDate,
       IncludesCustoms, Address
FROM t_OrderMaster;

-- Custom (-2) and HP (-3) lines have no part: their description says so, their size is 0.0 (a
-- real: sorted first, an integer 0 would make the table column whole numbers) and their colour is
-- the order's colour from its other lines.
CREATE VIEW v_PickView AS
SELECT d.MasterID AS masterid, m.OrderNumber, m.DateEntered, m.InstallDate, m.Returns,
       m.IncludesCustoms, m.OrderNotes, m.Address, 0 AS LongBlinds, d.Location, d.MesWidth,
       d.MesHeight, d.Qty, d.ItemID, ifnull(i.Width, 0.0) AS Width, ifnull(i.Height, 0.0) AS Height,
       CASE d.ItemID WHEN -2 THEN 'Custom' WHEN -3 THEN 'HP' ELSE i.Description END AS Description,
       ifnull(i.ExactSize, 0) AS ExactSize,
       ifnull(c.Color, (SELECT c2.Color FROM t_OrderDetail d2 JOIN t_items i2 ON i2.ID = d2.ItemID
                        JOIN t_colors c2 ON c2.ID = i2.ColorID WHERE d2.MasterID = d.MasterID
                        ORDER BY c2.Color LIMIT 1)) AS Color,
       ifnull(c.Inv_Color, (SELECT c2.Inv_Color FROM t_OrderDetail d2 JOIN t_items i2 ON i2.ID = d2.ItemID
                            JOIN t_colors c2 ON c2.ID = i2.ColorID WHERE d2.MasterID = d.MasterID
                            ORDER BY c2.Color LIMIT 1)) AS Inv_Color
FROM t_OrderDetail d JOIN t_OrderMaster m ON m.ID = d.MasterID
LEFT JOIN t_items i ON i.ID = d.ItemID LEFT JOIN t_colors c ON c.ID = i.ColorID;

-- What processed orders took out of stock, per part and month processed.
CREATE VIEW v_usageview AS
SELECT c.Color AS color, i.Width AS width, i.Height AS height, i.Description AS description,
       sum(d.Qty) AS iqty, strftime('%Y', m.DateProcessed) AS iyear,
       strftime('%m', m.DateProcessed) AS imonth
FROM t_OrderDetail d JOIN t_OrderMaster m ON m.ID = d.MasterID
JOIN t_items i ON i.ID = d.ItemID JOIN t_colors c ON c.ID = i.ColorID
WHERE m.Processed = 1
GROUP BY c.Color, i.Width, i.Height, i.Description, iyear, imonth;
