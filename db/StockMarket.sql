-- The StockMarket database (MariaDB): its tables and the stored procedures that the program's
-- table adapters call. Every procedure that changes rows returns the refreshed rows that the
-- caller's grid shows. Loading it again keeps the data.

CREATE TABLE IF NOT EXISTS MainRecommendations (
    ID BIGINT NOT NULL AUTO_INCREMENT PRIMARY KEY,
    Name TEXT NULL,
    State BOOLEAN NOT NULL,
    OpenDate DATETIME NOT NULL,
    CloseDate DATETIME NULL,
    PurchasePrice DECIMAL(19,4) NULL,
    SellPrice DECIMAL(19,4) NULL,
    StopLoss DECIMAL(19,4) NULL,
    CurrentPrice DECIMAL(19,4) NULL,
    ChangeRatio DECIMAL(6,3) NULL,
    ClosePrice DECIMAL(19,4) NULL,
    CloseChangeRatio DECIMAL(6,3) NULL,
    Image TEXT NULL,
    Target DECIMAL(19,4) NULL,
    XAge TEXT NULL
);

CREATE TABLE IF NOT EXISTS SubRecommendations (
    ID BIGINT NOT NULL AUTO_INCREMENT PRIMARY KEY,
    MainID BIGINT NOT NULL,
    Image TEXT NULL,
    Description TEXT NULL,
    Date DATETIME NULL,
    UserID BIGINT NULL,
    FOREIGN KEY (MainID) REFERENCES MainRecommendations (ID) ON DELETE CASCADE
);

CREATE TABLE IF NOT EXISTS Users (
    ID BIGINT NOT NULL AUTO_INCREMENT PRIMARY KEY,
    Name TEXT NULL,
    UserName VARCHAR(255) NOT NULL UNIQUE,
    Email TEXT NULL,
    Password TEXT COLLATE utf8mb4_bin NULL,
    Phone TEXT NULL,
    Devices TEXT NULL,
    IsActive BOOLEAN NOT NULL DEFAULT 0,
    IsAdmin BOOLEAN NOT NULL DEFAULT 0
);

DELIMITER //

-- Main recommendations

CREATE OR REPLACE PROCEDURE sp_ret_MainRecommendations(p_State BOOLEAN)
BEGIN
    SELECT * FROM MainRecommendations WHERE State = p_State ORDER BY ID;
END //

CREATE OR REPLACE PROCEDURE sp_Insert_MainRecommendationsTable(p_Name TEXT, p_State BOOLEAN, p_OpenDate DATETIME, p_CloseDate DATETIME,
    p_PurchasePrice DECIMAL(19,4), p_SellPrice DECIMAL(19,4), p_StopLoss DECIMAL(19,4), p_CurrentPrice DECIMAL(19,4), p_ChangeRatio DECIMAL(6,3),
    p_ClosePrice DECIMAL(19,4), p_CloseChangeRatio DECIMAL(6,3), p_Image TEXT, p_StateD BOOLEAN, p_Target DECIMAL(19,4), p_XAge TEXT)
BEGIN
    INSERT INTO MainRecommendations (Name, State, OpenDate, CloseDate, PurchasePrice, SellPrice, StopLoss, CurrentPrice, ChangeRatio,
        ClosePrice, CloseChangeRatio, Image, Target, XAge)
    VALUES (p_Name, p_State, p_OpenDate, p_CloseDate, p_PurchasePrice, p_SellPrice, p_StopLoss, p_CurrentPrice, p_ChangeRatio,
        p_ClosePrice, p_CloseChangeRatio, p_Image, p_Target, p_XAge);
    CALL sp_ret_MainRecommendations(p_StateD);
END //

CREATE OR REPLACE PROCEDURE sp_Update_MainRecommendationsTable(p_MainID BIGINT, p_Name TEXT, p_State BOOLEAN, p_OpenDate DATETIME, p_CloseDate DATETIME,
    p_PurchasePrice DECIMAL(19,4), p_SellPrice DECIMAL(19,4), p_StopLoss DECIMAL(19,4), p_CurrentPrice DECIMAL(19,4), p_ChangeRatio DECIMAL(6,3),
    p_ClosePrice DECIMAL(19,4), p_CloseChangeRatio DECIMAL(6,3), p_Image TEXT, p_StateD BOOLEAN, p_Target DECIMAL(19,4), p_XAge TEXT)
BEGIN
    UPDATE MainRecommendations SET Name = p_Name, State = p_State, OpenDate = p_OpenDate, CloseDate = p_CloseDate,
        PurchasePrice = p_PurchasePrice, SellPrice = p_SellPrice, StopLoss = p_StopLoss, CurrentPrice = p_CurrentPrice,
        ChangeRatio = p_ChangeRatio, ClosePrice = p_ClosePrice, CloseChangeRatio = p_CloseChangeRatio, Image = p_Image,
        Target = p_Target, XAge = p_XAge
    WHERE ID = p_MainID;
    CALL sp_ret_MainRecommendations(p_StateD);
END //

CREATE OR REPLACE PROCEDURE sp_delete_MainRecommendationsTable(p_MainID BIGINT, p_StateD BOOLEAN)
BEGIN
    DELETE FROM MainRecommendations WHERE ID = p_MainID;
    CALL sp_ret_MainRecommendations(p_StateD);
END //

CREATE OR REPLACE PROCEDURE sp_ChangeMainImage(p_ID BIGINT, p_Name TEXT, p_StateD BOOLEAN)
BEGIN
    UPDATE MainRecommendations SET Image = p_Name WHERE ID = p_ID;
    CALL sp_ret_MainRecommendations(p_StateD);
END //

-- Sub-recommendations (follow-up notes); p_StateD is taken as the callers pass it and changes nothing.
-- A note added without an image gets an empty image name, as a main recommendation does.

CREATE OR REPLACE PROCEDURE sp_ret_SubRecommendations(p_MainID BIGINT)
BEGIN
    SELECT * FROM SubRecommendations WHERE MainID = p_MainID ORDER BY ID;
END //

CREATE OR REPLACE PROCEDURE sp_Insert_SubRecommendationsTable(p_MainID BIGINT, p_Image TEXT, p_Description TEXT, p_Date DATETIME, p_UserID BIGINT)
BEGIN
    INSERT INTO SubRecommendations (MainID, Image, Description, Date, UserID) VALUES (p_MainID, COALESCE(p_Image, ''), p_Description, p_Date, p_UserID);
    CALL sp_ret_SubRecommendations(p_MainID);
END //

CREATE OR REPLACE PROCEDURE sp_Update_SubRecommendationsTable(p_ID BIGINT, p_Image TEXT, p_Description TEXT, p_Date DATETIME, p_UserID BIGINT)
BEGIN
    UPDATE SubRecommendations SET Image = p_Image, Description = p_Description, Date = p_Date, UserID = p_UserID WHERE ID = p_ID;
    CALL sp_ret_SubRecommendations((SELECT MainID FROM SubRecommendations WHERE ID = p_ID));
END //

CREATE OR REPLACE PROCEDURE sp_delete_SubRecommendationsTable(p_ID BIGINT, p_StateD BOOLEAN)
BEGIN
    DECLARE v_MainID BIGINT;
    SELECT MainID INTO v_MainID FROM SubRecommendations WHERE ID = p_ID;
    DELETE FROM SubRecommendations WHERE ID = p_ID;
    CALL sp_ret_SubRecommendations(v_MainID);
END //

CREATE OR REPLACE PROCEDURE sp_ChangeSubImage(p_ID BIGINT, p_Name TEXT, p_StateD BOOLEAN)
BEGIN
    UPDATE SubRecommendations SET Image = p_Name WHERE ID = p_ID;
    CALL sp_ret_SubRecommendations((SELECT MainID FROM SubRecommendations WHERE ID = p_ID));
END //

-- Users

CREATE OR REPLACE PROCEDURE sp_ret_User(p_UserName TEXT, p_Password TEXT, p_Devices TEXT)
BEGIN
    SELECT * FROM Users
    WHERE UserName = p_UserName AND Password = p_Password COLLATE utf8mb4_bin AND INSTR(Devices, p_Devices) > 0;
END //

CREATE OR REPLACE PROCEDURE sp_Update_Users(p_ID BIGINT, p_Name TEXT, p_UserName TEXT, p_Email TEXT, p_Password TEXT, p_Phone TEXT, p_Devices TEXT, p_StateD BOOLEAN)
BEGIN
    UPDATE Users SET Name = p_Name, UserName = p_UserName, Email = p_Email, Password = p_Password, Phone = p_Phone, Devices = p_Devices
    WHERE ID = p_ID;
    SELECT * FROM Users WHERE ID = p_ID;
END //

CREATE OR REPLACE PROCEDURE sp_Insert_Users(p_Name TEXT, p_UserName TEXT, p_Email TEXT, p_Password TEXT, p_Phone TEXT, p_Devices TEXT)
BEGIN
    INSERT INTO Users (Name, UserName, Email, Password, Phone, Devices, IsActive, IsAdmin)
    VALUES (p_Name, p_UserName, p_Email, p_Password, p_Phone, p_Devices, 0, 0);
    SELECT * FROM Users WHERE ID = LAST_INSERT_ID();
END //

-- Statistics over the closed recommendations: one row, none when there are none

CREATE OR REPLACE PROCEDURE sp_ret_Statistics()
BEGIN
    SELECT COUNT(CASE WHEN CloseChangeRatio > 0 THEN 1 END) AS NumberofWinnings,
        COUNT(CASE WHEN CloseChangeRatio < 0 THEN 1 END) AS NumberofLoss,
        COUNT(CASE WHEN CloseChangeRatio > 0 THEN 1 END) * 100 / COUNT(*) AS ProfitRatio,
        COUNT(CASE WHEN CloseChangeRatio < 0 THEN 1 END) * 100 / COUNT(*) AS LossRatio,
        COALESCE(AVG(CloseChangeRatio), 0) AS ProfitMargin
    FROM MainRecommendations WHERE State = 0
    HAVING COUNT(*) > 0;
END //

DELIMITER ;
