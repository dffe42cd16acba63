-- =============================================================================
-- Course registration and billing: MariaDB / MySQL schema (database course_app_dev)
--
-- Load with:   mysql < db/schema.sql        (as root; safe to run more than once)
--
-- Derived from the typed DataSet (src/coursedata*.vb: InitClass, row classes,
-- relations) and the SQL of the table adapters (src/coursedataTableAdapters).
-- Table names keep the case the adapters' SQL uses (ACCOUNTING is upper case):
-- MariaDB on Linux compares table names case sensitively.
--
-- First sign-in: user name "admin", password "admin" (CLIENT_TYPE 5 = Admin).
-- Passwords are compared in plain text by ClientModel.GetLoginValid.
-- Change that password after the first sign-in.
--
-- The DataSet relations are created without constraints (createConstraints =
-- false), so the link columns get plain indexes here, not FOREIGN KEYs.
-- =============================================================================

SET NAMES utf8mb4;

CREATE DATABASE IF NOT EXISTS course_app_dev
    DEFAULT CHARACTER SET utf8mb4
    DEFAULT COLLATE utf8mb4_general_ci;

-- Account of BaseModel's first branch (application path /course_dravodor_dev):
-- server=localhost;User Id=dbadmin2;Password=YOUR_DB_PASSWORD;database=course_app_dev
CREATE USER IF NOT EXISTS 'dbadmin2'@'localhost' IDENTIFIED BY 'YOUR_DB_PASSWORD';
CREATE USER IF NOT EXISTS 'dbadmin2'@'127.0.0.1' IDENTIFIED BY 'YOUR_DB_PASSWORD';
ALTER USER 'dbadmin2'@'localhost' IDENTIFIED BY 'YOUR_DB_PASSWORD';
ALTER USER 'dbadmin2'@'127.0.0.1' IDENTIFIED BY 'YOUR_DB_PASSWORD';
GRANT ALL PRIVILEGES ON course_app_dev.* TO 'dbadmin2'@'localhost';
GRANT ALL PRIVILEGES ON course_app_dev.* TO 'dbadmin2'@'127.0.0.1';
FLUSH PRIVILEGES;

USE course_app_dev;

-- -----------------------------------------------------------------------------
-- Reference tables
-- -----------------------------------------------------------------------------

CREATE TABLE IF NOT EXISTS `site` (
    `SITE_ID`                     BIGINT       NOT NULL AUTO_INCREMENT,
    `SITE_CODE`                   VARCHAR(50)  NOT NULL,
    `SITE_DESCRIPTION`            TEXT         NULL,
    `SITE_LAST_MODIFICATION_DATE` DATETIME     NOT NULL DEFAULT CURRENT_TIMESTAMP,
    `SITE_ACTIVE`                 TINYINT(1)   NOT NULL DEFAULT 1,
    PRIMARY KEY (`SITE_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `s_caption` (
    `CAPTION_ID`   BIGINT       NOT NULL AUTO_INCREMENT,
    `FRENCH_TEXT`  VARCHAR(150) NOT NULL,
    `ENGLISH_TEXT` VARCHAR(150) NOT NULL,
    PRIMARY KEY (`CAPTION_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `s_message` (
    `MESSAGE_ID`   BIGINT       NOT NULL AUTO_INCREMENT,
    `FRENCH_TEXT`  VARCHAR(500) NOT NULL,
    `ENGLISH_TEXT` VARCHAR(500) NOT NULL,
    PRIMARY KEY (`MESSAGE_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `session` (
    `SESSION_ID`                     BIGINT      NOT NULL AUTO_INCREMENT,
    `SESSION_LAST_MODIFICATION_DATE` DATETIME    NOT NULL DEFAULT CURRENT_TIMESTAMP,
    `SESSION_CODE`                   VARCHAR(25) NOT NULL,
    `SESSION_DESCRIPTION`            TEXT        NOT NULL,
    `SESSION_START`                  DATE        NOT NULL,
    `SESSION_END`                    DATE        NOT NULL,
    `SESSION_ACTIVE`                 TINYINT(1)  NOT NULL,
    `SITE_ID`                        BIGINT      NULL,
    PRIMARY KEY (`SESSION_ID`),
    KEY `IX_session_SITE_ID` (`SITE_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `zone` (
    `ZONE_ID`                     BIGINT       NOT NULL AUTO_INCREMENT,
    `ZONE_CODE`                   VARCHAR(255) NOT NULL,
    `ZONE_DESCRIPTION`            TEXT         NULL,
    `ZONE_ACTIVE`                 TINYINT(1)   NOT NULL DEFAULT 1,
    `SITE_ID`                     BIGINT       NULL,
    `ZONE_LAST_MODIFICATION_DATE` DATETIME     NOT NULL DEFAULT CURRENT_TIMESTAMP,
    PRIMARY KEY (`ZONE_ID`),
    KEY `IX_zone_SITE_ID` (`SITE_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `venue` (
    `VENUE_ID`                     BIGINT       NOT NULL AUTO_INCREMENT,
    `VENUE_CODE`                   VARCHAR(255) NOT NULL,
    `VENUE_DESCRIPTION`            TEXT         NOT NULL,
    `VENUE_ADDRESS`                TEXT         NOT NULL,
    `VENUE_URL`                    TEXT         NOT NULL,
    `VENUE_ACTIVE`                 TINYINT(1)   NOT NULL,
    `SITE_ID`                      BIGINT       NULL,
    `VENUE_LAST_MODIFICATION_DATE` DATETIME     NOT NULL DEFAULT CURRENT_TIMESTAMP,
    PRIMARY KEY (`VENUE_ID`),
    KEY `IX_venue_SITE_ID` (`SITE_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `category` (
    `CATEGORY_ID`                     BIGINT       NOT NULL AUTO_INCREMENT,
    `CATEGORY_CODE`                   VARCHAR(255) NOT NULL,
    `CATEGORY_DESCRIPTION`            TEXT         NULL,
    `CATEGORY_ACTIVE`                 TINYINT(1)   NOT NULL,
    `SITE_ID`                         BIGINT       NOT NULL,
    `CATEGORY_LAST_MODIFICATION_DATE` DATETIME     NOT NULL DEFAULT CURRENT_TIMESTAMP,
    PRIMARY KEY (`CATEGORY_ID`),
    KEY `IX_category_SITE_ID` (`SITE_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

-- course_code: columns from course_codeRow
-- (coursedata.SiteTableAndCourseCodeToClientRows.Designer.vb, all five non-nullable) and the parameter types
-- of course_codeTableAdapter (UInt64 key, VarChar, Text, UByte, Timestamp).
CREATE TABLE IF NOT EXISTS `course_code` (
    `COURSE_CODE_ID`                     BIGINT UNSIGNED  NOT NULL AUTO_INCREMENT,
    `COURSE_CODE`                        VARCHAR(255)     NOT NULL,
    `COURSE_DESCRIPTION`                 TEXT             NOT NULL,
    `COURSE_CODE_ACTIVE`                 TINYINT UNSIGNED NOT NULL DEFAULT 1,
    `COURSE_CODE_LAST_MODIFICATION_DATE` DATETIME         NOT NULL DEFAULT CURRENT_TIMESTAMP,
    PRIMARY KEY (`COURSE_CODE_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

-- ACCOUNTING: columns from its DataTable's field list,
-- types from ACCOUNTINGTableAdapter (VarChar, Text, Timestamp, Byte = bool).
CREATE TABLE IF NOT EXISTS `ACCOUNTING` (
    `ACCOUNTING_ID`                     BIGINT       NOT NULL AUTO_INCREMENT,
    `ACCOUNTING_CODE`                   VARCHAR(255) NOT NULL,
    `ACCOUNTING_DESCRIPTION`            TEXT         NULL,
    `ACCOUNTING_LAST_MODIFICATION_DATE` DATETIME     NOT NULL DEFAULT CURRENT_TIMESTAMP,
    `ACCOUNTING_ACTIVE`                 TINYINT(1)   NOT NULL DEFAULT 1,
    PRIMARY KEY (`ACCOUNTING_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

-- -----------------------------------------------------------------------------
-- Clients (students, teachers, staff)
-- -----------------------------------------------------------------------------

CREATE TABLE IF NOT EXISTS `client` (
    `CLIENT_ID`                     BIGINT        NOT NULL AUTO_INCREMENT,
    `CLIENT_FIRST_NAME`             VARCHAR(150)  NOT NULL,
    `CLIENT_LAST_NAME`              VARCHAR(150)  NOT NULL,
    `CLIENT_ADDRESS`                VARCHAR(250)  NULL,
    `CLIENT_CITY`                   VARCHAR(250)  NULL,
    `CLIENT_POSTAL`                 VARCHAR(7)    NULL,
    `CLIENT_BIRTHDAY`               DATE          NULL,
    `CLIENT_EMAIL`                  VARCHAR(250)  NULL,
    `CLIENT_LAST_MODIFICATION_DATE` DATETIME      NOT NULL DEFAULT CURRENT_TIMESTAMP,
    `CLIENT_CONTACT_FIRST_NAME`     VARCHAR(250)  NULL,
    `CLIENT_CONTACT_LAST_NAME`      VARCHAR(100)  NULL,
    `CLIENT_CONTACT_TELEPHONE`      VARCHAR(20)   NULL,
    `CLIENT_CONTACT_RELATION`       VARCHAR(50)   NULL,
    `CLIENT_USER_NAME`              VARCHAR(100)  NOT NULL,
    `CLIENT_USER_PASSWORD`          VARCHAR(100)  NOT NULL,
    `CLIENT_TYPE`                   INT           NOT NULL DEFAULT 1,
    `CLIENT_ACTIVE`                 TINYINT(1)    NOT NULL DEFAULT 1,
    `CLIENT_CREATION_DATE`          DATETIME      NULL,
    `CLIENT_TELEPHONE_1`            VARCHAR(20)   NULL,
    `CLIENT_TELEPHONE_2`            VARCHAR(20)   NULL,
    `CLIENT_TELEPHONE_3`            VARCHAR(20)   NULL,
    `SITE_ID`                       BIGINT        NULL,
    `CLIENT_POINT`                  INT UNSIGNED  NOT NULL DEFAULT 0,
    `CLIENT_SOLDE`                  DECIMAL(10,2) NOT NULL DEFAULT 0.00,
    -- SByte in the DataTable: a TINYINT that is not TINYINT(1) (0 = plain text password)
    `PASSWORD_MD5`                  TINYINT(4)    NOT NULL DEFAULT 0,
    PRIMARY KEY (`CLIENT_ID`),
    -- ClientModel.AddClient maps duplicate key error 1062 to "user name exists"
    UNIQUE KEY `UX_client_CLIENT_USER_NAME` (`CLIENT_USER_NAME`),
    KEY `IX_client_SITE_ID` (`SITE_ID`),
    KEY `IX_client_CLIENT_TYPE` (`CLIENT_TYPE`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `client_note` (
    `CLIENT_NOTE_ID`   BIGINT NOT NULL AUTO_INCREMENT,
    `NOTE_DESCRIPTION` TEXT   NOT NULL,
    `CLIENT_ID`        BIGINT NOT NULL,
    PRIMARY KEY (`CLIENT_NOTE_ID`),
    KEY `IX_client_note_CLIENT_ID` (`CLIENT_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

-- -----------------------------------------------------------------------------
-- Courses and seances
-- -----------------------------------------------------------------------------

-- CATEGORY_LIST, INSCRIPTION_COUNT, EMPLOYEE_NAME, VENUE_NAME and ZONE_NAME of
-- the course DataTable are computed by the SELECTs, not stored.
CREATE TABLE IF NOT EXISTS `course` (
    `COURSE_ID`                     BIGINT        NOT NULL AUTO_INCREMENT,
    `COURSE_CODE`                   VARCHAR(255)  NOT NULL,
    `COURSE_DESCRIPTION`            TEXT          NOT NULL,
    `SITE_ID`                       BIGINT        NULL,
    `ZONE_ID`                       BIGINT        NULL,
    `VENUE_ID`                      BIGINT        NULL,
    `EMPLOYEE_ID`                   BIGINT        NULL,
    `COURSE_D_O_W`                  INT           NOT NULL,
    `COURSE_START_HOUR`             TIME          NOT NULL,
    `COURSE_END_HOUR`               TIME          NOT NULL,
    `COURSE_IS_ITEM`                TINYINT(1)    NOT NULL,
    `COURSE_NOTE`                   TEXT          NULL,
    `COURSE_LAST_MODIFICATION_DATE` DATETIME      NOT NULL DEFAULT CURRENT_TIMESTAMP,
    `SESSION_ID`                    BIGINT        NULL,
    `COURSE_CODE_ID`                BIGINT        NULL,
    `COURSE_ACTIVE`                 INT UNSIGNED  NOT NULL DEFAULT 1,
    `COURSE_IS_MULTIPASS`           TINYINT(1)    NOT NULL,
    `COURSE_DATE_START`             DATE          NOT NULL,
    `COURSE_SESSION_COUNT`          SMALLINT      NOT NULL,
    `COURSE_POINT`                  SMALLINT      NOT NULL,
    `COURSE_IS_LATE_PENALTY`        TINYINT(1)    NOT NULL,
    `COURSE_MAX_INSCRIPTION`        SMALLINT      NOT NULL,
    PRIMARY KEY (`COURSE_ID`),
    KEY `IX_course_SITE_ID` (`SITE_ID`),
    KEY `IX_course_ZONE_ID` (`ZONE_ID`),
    KEY `IX_course_VENUE_ID` (`VENUE_ID`),
    KEY `IX_course_EMPLOYEE_ID` (`EMPLOYEE_ID`),
    KEY `IX_course_SESSION_ID` (`SESSION_ID`),
    KEY `IX_course_COURSE_CODE_ID` (`COURSE_CODE_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `l_course_category` (
    `COURSE_CATEGORY_ID`                     BIGINT   NOT NULL AUTO_INCREMENT,
    `COURSE_ID`                              BIGINT   NOT NULL,
    `CATEGORY_ID`                            BIGINT   NOT NULL,
    `COURSE_CATEGORY_LAST_MODIFICATION_DATE` DATETIME NULL,
    PRIMARY KEY (`COURSE_CATEGORY_ID`),
    KEY `IX_l_course_category_COURSE_ID` (`COURSE_ID`),
    KEY `IX_l_course_category_CATEGORY_ID` (`CATEGORY_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

-- A seance. INSCRIPTION_COUNT, COURSE_NAME and EMPLOYEE_NAME of the DataTable
-- come from stored functions in the SELECTs.
CREATE TABLE IF NOT EXISTS `schedule` (
    `SCHEDULE_ID`                     BIGINT       NOT NULL AUTO_INCREMENT,
    `SCHEDULE_TYPE`                   INT          NOT NULL,
    `SCHEDULE_START`                  DATETIME     NOT NULL,
    `SCHEDULE_END`                    DATETIME     NOT NULL,
    `COURSE_ID`                       BIGINT       NOT NULL,
    `SCHEDULE_STATUS`                 INT          NOT NULL,
    `SCHEDULE_LAST_MODIFICATION_DATE` DATETIME     NOT NULL DEFAULT CURRENT_TIMESTAMP,
    `SCHEDULE_NOTE`                   VARCHAR(250) NULL,
    `EMPLOYEE_ID`                     BIGINT       NULL,
    PRIMARY KEY (`SCHEDULE_ID`),
    KEY `IX_schedule_COURSE_ID` (`COURSE_ID`),
    KEY `IX_schedule_EMPLOYEE_ID` (`EMPLOYEE_ID`),
    KEY `IX_schedule_SCHEDULE_START` (`SCHEDULE_START`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

-- -----------------------------------------------------------------------------
-- Items (what is sold) and their links
-- -----------------------------------------------------------------------------

CREATE TABLE IF NOT EXISTS `item` (
    `ITEM_ID`                     BIGINT            NOT NULL AUTO_INCREMENT,
    `ITEM_CODE`                   VARCHAR(255)      NOT NULL,
    `ITEM_DESCRIPTION`            TEXT              NOT NULL,
    `ITEM_PRICE`                  DECIMAL(10,2)     NOT NULL,
    `ITEM_ACTIVE`                 TINYINT(1)        NOT NULL DEFAULT 1,
    `ITEM_LAST_MODIFICATION_DATE` DATETIME          NOT NULL DEFAULT CURRENT_TIMESTAMP,
    `ACCOUNTING_ID`               BIGINT            NOT NULL,
    `ITEM_UPC_CODE`               VARCHAR(100)      NULL,
    `ITEM_COURSE_COUNT`           INT               NULL,
    `SESSION_ID`                  BIGINT            NOT NULL,
    `ITEM_MULTI`                  TINYINT(1)        NOT NULL DEFAULT 0,
    `ITEM_SALE_START`             DATE              NULL,
    `ITEM_SALE_END`               DATE              NULL,
    `COURSE_ID`                   BIGINT            NULL,
    `SITE_ID`                     BIGINT            NULL,
    `ITEM_VALIDITY_PERIOD`        SMALLINT UNSIGNED NOT NULL DEFAULT 0,
    `ITEM_PERIOD`                 INT               NULL,
    `ITEM_POINT`                  INT UNSIGNED      NOT NULL DEFAULT 0,
    PRIMARY KEY (`ITEM_ID`),
    KEY `IX_item_ACCOUNTING_ID` (`ACCOUNTING_ID`),
    KEY `IX_item_SESSION_ID` (`SESSION_ID`),
    KEY `IX_item_COURSE_ID` (`COURSE_ID`),
    KEY `IX_item_SITE_ID` (`SITE_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

-- l_item_zone: columns (lower case, as the adapter
-- writes them) and types from l_item_zoneTableAdapter (UInt64 key, Int64 links).
CREATE TABLE IF NOT EXISTS `l_item_zone` (
    `item_zone_id` BIGINT UNSIGNED NOT NULL AUTO_INCREMENT,
    `item_id`      BIGINT          NOT NULL,
    `zone_id`      BIGINT          NOT NULL,
    PRIMARY KEY (`item_zone_id`),
    KEY `IX_l_item_zone_item_id` (`item_id`),
    KEY `IX_l_item_zone_zone_id` (`zone_id`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

-- -----------------------------------------------------------------------------
-- Billing
-- -----------------------------------------------------------------------------

CREATE TABLE IF NOT EXISTS `invoice` (
    `INVOICE_ID`                     BIGINT           NOT NULL AUTO_INCREMENT,
    `INVOICE_NUMBER`                 VARCHAR(100)     NULL,
    `INVOICE_DATE`                   DATE             NOT NULL,
    `INVOICE_CREATION_DATE`          DATE             NOT NULL,
    `INVOICE_LAST_MODIFICATION_DATE` DATETIME         NOT NULL DEFAULT CURRENT_TIMESTAMP,
    `CLIENT_ID`                      BIGINT           NULL,
    `ITEM_ID`                        BIGINT           NULL,
    `INVOICE_ITEM_MANUAL`            TEXT             NULL,
    `INVOICE_ITEM_PRICE`             DECIMAL(10,2)    NULL,
    `INVOICE_STATUS`                 INT              NOT NULL,
    `INVOICE_SUBTOTAL`               DECIMAL(10,2)    NULL,
    `INVOICE_TAX_1`                  DECIMAL(10,2)    NULL,
    `INVOICE_TAX_2`                  DECIMAL(10,2)    NULL,
    `INVOICE_TOTAL`                  DECIMAL(10,2)    NOT NULL,
    `INVOICE_REBATE_AMOUNT`          DECIMAL(10,2)    NOT NULL,
    `INVOICE_REBATE_TYPE`            TINYINT UNSIGNED NOT NULL,
    `INVOICE_POINT`                  INT UNSIGNED     NOT NULL DEFAULT 0,
    PRIMARY KEY (`INVOICE_ID`),
    KEY `IX_invoice_CLIENT_ID` (`CLIENT_ID`),
    KEY `IX_invoice_ITEM_ID` (`ITEM_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

-- An item bought by a client (INVOICE_ID is set once the invoice exists).
CREATE TABLE IF NOT EXISTS `l_item_client` (
    `ITEM_CLIENT_ID` BIGINT   NOT NULL AUTO_INCREMENT,
    `ITEM_ID`        BIGINT   NOT NULL,
    `CLIENT_ID`      BIGINT   NOT NULL,
    `EXPIRE_DATE`    DATETIME NULL,
    `INVOICE_ID`     BIGINT   NULL,
    PRIMARY KEY (`ITEM_CLIENT_ID`),
    KEY `IX_l_item_client_ITEM_ID` (`ITEM_ID`),
    KEY `IX_l_item_client_CLIENT_ID` (`CLIENT_ID`),
    KEY `IX_l_item_client_INVOICE_ID` (`INVOICE_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

-- l_course_client: columns from the relations
-- (FK_l_course_client_client/_course/_item_client), FindByCOURSE_CLIENT_ID
-- (ClientModel) and AccountingModel.ProcessInscription. ClientModel's
-- Updatel_course_client sets only COURSE_ID and CLIENT_ID, so the other
-- columns accept NULL.
CREATE TABLE IF NOT EXISTS `l_course_client` (
    `COURSE_CLIENT_ID`                     BIGINT   NOT NULL AUTO_INCREMENT,
    `COURSE_ID`                            BIGINT   NOT NULL,
    `CLIENT_ID`                            BIGINT   NOT NULL,
    `COURSE_CLIENT_LAST_MODIFICATION_DATE` DATETIME NULL DEFAULT CURRENT_TIMESTAMP,
    `INSCRIPTION_STATUS`                   INT      NULL DEFAULT 1,
    `ITEM_CLIENT_ID`                       BIGINT   NULL,
    PRIMARY KEY (`COURSE_CLIENT_ID`),
    KEY `IX_l_course_client_COURSE_ID` (`COURSE_ID`),
    KEY `IX_l_course_client_CLIENT_ID` (`CLIENT_ID`),
    KEY `IX_l_course_client_ITEM_CLIENT_ID` (`ITEM_CLIENT_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE IF NOT EXISTS `l_schedule_client` (
    `SCHEDULE_CLIENT_ID`                     BIGINT   NOT NULL AUTO_INCREMENT,
    `SCHEDULE_ID`                            BIGINT   NOT NULL,
    `CLIENT_ID`                              BIGINT   NOT NULL,
    `SCHEDULE_CLIENT_STATUS`                 INT      NOT NULL,
    `SCHEDULE_CLIENT_LAST_MODIFICATION_DATE` DATETIME NOT NULL DEFAULT CURRENT_TIMESTAMP,
    `SCHEDULE_CLIENT_TYPE`                   INT      NOT NULL,
    `ITEM_CLIENT_ID`                         BIGINT   NULL,
    PRIMARY KEY (`SCHEDULE_CLIENT_ID`),
    KEY `IX_l_schedule_client_SCHEDULE_ID` (`SCHEDULE_ID`),
    KEY `IX_l_schedule_client_CLIENT_ID` (`CLIENT_ID`),
    KEY `IX_l_schedule_client_ITEM_CLIENT_ID` (`ITEM_CLIENT_ID`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

-- A payment on an invoice. CLIENT_NAME of the DataTable is GetClientName().
CREATE TABLE IF NOT EXISTS `transaction` (
    `TRANSACTION_ID`                     BIGINT        NOT NULL AUTO_INCREMENT,
    `INVOICE_ID`                         BIGINT        NULL,
    `CLIENT_ID`                          BIGINT        NULL,
    `TRANSACTION_DATE`                   DATETIME      NOT NULL,
    `TRANSACTION_CREATION_DATE`          DATETIME      NOT NULL,
    `TRANSACTION_LAST_MODIFICATION_DATE` DATETIME      NOT NULL DEFAULT CURRENT_TIMESTAMP,
    `TRANSACTION_AMOUNT`                 DECIMAL(10,2) NULL,
    `TRANSACTION_CONFIRMATION`           VARCHAR(50)   NULL,
    `TRANSACTION_PAYMENT_METHOD`         INT           NULL,
    `TRANSACTION_PAYMENT_STATUS`         INT           NULL,
    PRIMARY KEY (`TRANSACTION_ID`),
    KEY `IX_transaction_INVOICE_ID` (`INVOICE_ID`),
    KEY `IX_transaction_CLIENT_ID` (`CLIENT_ID`),
    KEY `IX_transaction_TRANSACTION_DATE` (`TRANSACTION_DATE`)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

-- -----------------------------------------------------------------------------
-- Stored functions called by the adapters' SELECTs. Each returns NULL for an
-- unknown id. Lengths match the DataTable columns they fill (MaxLength 50 for
-- COURSE_NAME, EMPLOYEE_NAME, CLIENT_NAME, ZONE_NAME).
-- -----------------------------------------------------------------------------

DELIMITER //

-- Full name of a client (first name, a space, last name): EMPLOYEE_NAME, CLIENT_NAME.
DROP FUNCTION IF EXISTS `GetClientName` //
CREATE FUNCTION `GetClientName`(p_client_id BIGINT) RETURNS VARCHAR(50) CHARSET utf8mb4
    READS SQL DATA
BEGIN
    RETURN (SELECT LEFT(CONCAT_WS(' ', c.CLIENT_FIRST_NAME, c.CLIENT_LAST_NAME), 50)
              FROM `client` c
             WHERE c.CLIENT_ID = p_client_id
             LIMIT 1);
END //

-- Code of a course.
DROP FUNCTION IF EXISTS `GetCourseCode` //
CREATE FUNCTION `GetCourseCode`(p_course_id BIGINT) RETURNS VARCHAR(255) CHARSET utf8mb4
    READS SQL DATA
BEGIN
    RETURN (SELECT c.COURSE_CODE FROM `course` c WHERE c.COURSE_ID = p_course_id LIMIT 1);
END //

-- Description of a course.
DROP FUNCTION IF EXISTS `GetCourseDescription` //
CREATE FUNCTION `GetCourseDescription`(p_course_id BIGINT) RETURNS TEXT CHARSET utf8mb4
    READS SQL DATA
BEGIN
    RETURN (SELECT c.COURSE_DESCRIPTION FROM `course` c WHERE c.COURSE_ID = p_course_id LIMIT 1);
END //

-- Name shown for a course in seance lists (COURSE_NAME, 50 characters): its code.
DROP FUNCTION IF EXISTS `GetCourseName` //
CREATE FUNCTION `GetCourseName`(p_course_id BIGINT) RETURNS VARCHAR(50) CHARSET utf8mb4
    READS SQL DATA
BEGIN
    RETURN (SELECT LEFT(c.COURSE_CODE, 50) FROM `course` c WHERE c.COURSE_ID = p_course_id LIMIT 1);
END //

-- Number of clients inscribed in a seance: its l_schedule_client rows.
DROP FUNCTION IF EXISTS `GetSeanceInscriptionCount` //
CREATE FUNCTION `GetSeanceInscriptionCount`(p_schedule_id BIGINT) RETURNS INT
    READS SQL DATA
BEGIN
    RETURN (SELECT COUNT(*) FROM `l_schedule_client` sc WHERE sc.SCHEDULE_ID = p_schedule_id);
END //

-- Zone of a seance: the zone code of the seance's course.
DROP FUNCTION IF EXISTS `GetZoneNameBySchedule` //
CREATE FUNCTION `GetZoneNameBySchedule`(p_schedule_id BIGINT) RETURNS VARCHAR(50) CHARSET utf8mb4
    READS SQL DATA
BEGIN
    RETURN (SELECT LEFT(z.ZONE_CODE, 50)
              FROM `schedule` s
              JOIN `course` c ON c.COURSE_ID = s.COURSE_ID
              JOIN `zone` z ON z.ZONE_ID = c.ZONE_ID
             WHERE s.SCHEDULE_ID = p_schedule_id
             LIMIT 1);
END //

DELIMITER ;

-- -----------------------------------------------------------------------------
-- First administrator (CLIENT_TYPE 5 = MvcApplication.ClientType.Admin).
-- Inserted only when no client is named "admin" yet.
-- -----------------------------------------------------------------------------

INSERT INTO `client`
    (`CLIENT_FIRST_NAME`, `CLIENT_LAST_NAME`, `CLIENT_EMAIL`, `CLIENT_LAST_MODIFICATION_DATE`,
     `CLIENT_USER_NAME`, `CLIENT_USER_PASSWORD`, `CLIENT_TYPE`, `CLIENT_ACTIVE`,
     `CLIENT_CREATION_DATE`, `CLIENT_POINT`, `CLIENT_SOLDE`, `PASSWORD_MD5`)
SELECT 'Admin', 'Admin', 'admin@mail.example', NOW(),
       'admin', 'admin', 5, 1,
       NOW(), 0, 0.00, 0
  FROM DUAL
 WHERE NOT EXISTS (SELECT 1 FROM `client` WHERE `CLIENT_USER_NAME` = 'admin');
