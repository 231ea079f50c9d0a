-- Demo database for the stand-in for SQL Server that hands each stored-procedure call on to MariaDB.
-- Load with: mariadb -u root < demo.sql
DROP DATABASE IF EXISTS lantadex;
CREATE DATABASE lantadex CHARACTER SET utf8mb4;
USE lantadex;

CREATE TABLE Items (
  ID INT AUTO_INCREMENT PRIMARY KEY,
  Name VARCHAR(100),
  Qty INT
);
INSERT INTO Items (Name, Qty) VALUES ('Pen', 10), ('Pencil', 25), ('Paper', 500), ('Stapler', 2);

DELIMITER //

-- Lists the items, filtered by the form field Name (<P Name="Pen"/>) when it is given.
CREATE PROCEDURE sp_1000(IN UserId INT, INOUT ObjId INT, INOUT ObjXml LONGTEXT)
BEGIN
  DECLARE f VARCHAR(100) DEFAULT ExtractValue(ObjXml, '/P/@Name');
  SELECT ID, Name, Qty FROM Items
   WHERE IFNULL(f, '') = '' OR Name = f
   ORDER BY ID;
END//

-- Adds one item per <Item Name=".." Qty=".."/> under <P>; ObjId is the id of the last one added.
CREATE PROCEDURE sp_1001(IN UserId INT, INOUT ObjId INT, INOUT ObjXml LONGTEXT)
BEGIN
  DECLARE n INT DEFAULT ExtractValue(ObjXml, 'count(/P/Item)');
  DECLARE i INT DEFAULT 1;
  WHILE i <= n DO
    INSERT INTO Items (Name, Qty)
    VALUES (ExtractValue(ObjXml, '/P/Item[$i]/@Name'),
            NULLIF(ExtractValue(ObjXml, '/P/Item[$i]/@Qty'), ''));
    SET ObjId = LAST_INSERT_ID();
    SET i = i + 1;
  END WHILE;
END//

DELIMITER ;
