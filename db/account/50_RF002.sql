-- Customer file (RF002): add / update, cancel, re-use. SPC_TWOLINE, SPC_TWOLINE2 and CPO_FLAG are kept as 'Y' or 'N'
-- (the screens test 'Y'; CSP10D's form choice compares SPC_TWOLINE with 'Y' without a NULL guard).
CREATE PROCEDURE RF002_PROC001
  @P_ACTION VARCHAR(1),
  @p_cust_code VARCHAR(20),
  @p_cust_abv VARCHAR(50) = NULL,
  @p_cust_name NVARCHAR(200) = NULL,
  @p_office NVARCHAR(255) = NULL,
  @p_office_zip VARCHAR(10) = NULL,
  @p_office_tel VARCHAR(50) = NULL,
  @p_factory NVARCHAR(255) = NULL,
  @p_factory_zip VARCHAR(10) = NULL,
  @p_factory_tel VARCHAR(50) = NULL,
  @p_boi VARCHAR(50) = NULL,
  @p_sticker_flag VARCHAR(1) = NULL,
  @p_spc_twoline VARCHAR(1) = NULL,
  @p_spc_twoline2 VARCHAR(1) = NULL,
  @p_cpo_flag VARCHAR(1) = NULL,
  @p_product NVARCHAR(100) = NULL,
  @p_credit INT = NULL,
  @p_contact NVARCHAR(100) = NULL,
  @p_position NVARCHAR(100) = NULL,
  @p_saleman NVARCHAR(50) = NULL,
  @p_address1 NVARCHAR(200) = NULL,
  @p_address2 NVARCHAR(200) = NULL,
  @p_PAY_TYPE VARCHAR(20) = NULL,
  @p_PAY_DAY INT = NULL,
  @p_BANK_CODE VARCHAR(20) = NULL,
  @P_USER_ID VARCHAR(20) = NULL
AS
BEGIN
  DECLARE @SPC1 VARCHAR(1)
  DECLARE @SPC2 VARCHAR(1)
  DECLARE @CPO VARCHAR(1)
  SET @SPC1 = 'N'
  SET @SPC2 = 'N'
  SET @CPO = 'N'
  IF @p_spc_twoline IS NOT NULL SET @SPC1 = 'Y'
  IF @p_spc_twoline2 IS NOT NULL SET @SPC2 = 'Y'
  IF @p_cpo_flag IS NOT NULL SET @CPO = 'Y'
  IF @P_ACTION = 'A'
  BEGIN
    IF EXISTS (SELECT CUST_CODE FROM CS_CUSTOMER WHERE CUST_CODE = @p_cust_code)
    BEGIN
      RAISERROR('Customer code already exists.', 16, 1)
      RETURN
    END
    INSERT INTO CS_CUSTOMER (CUST_CODE, CUST_ABV, CUST_NAME, OFFICE, OFFICE_ZIP, OFFICE_TEL, FACTORY, FACTORY_ZIP, FACTORY_TEL,
      BOI, STICKER_FLAG, SPC_TWOLINE, SPC_TWOLINE2, CPO_FLAG, PRODUCT, CREDIT, CONTACT, POSITION, SALEMAN, ADDRESS1, ADDRESS2,
      PAY_TYPE, PAY_DAY, BANK_CODE, CANCEL_FLAG, USER_ID, UPDATE_TIME)
    VALUES (@p_cust_code, @p_cust_abv, @p_cust_name, @p_office, @p_office_zip, @p_office_tel, @p_factory, @p_factory_zip, @p_factory_tel,
      @p_boi, @p_sticker_flag, @SPC1, @SPC2, @CPO, @p_product, @p_credit, @p_contact, @p_position, @p_saleman, @p_address1, @p_address2,
      @p_PAY_TYPE, @p_PAY_DAY, @p_BANK_CODE, NULL, @P_USER_ID, GETDATE())
  END
  ELSE
  BEGIN
    IF NOT EXISTS (SELECT CUST_CODE FROM CS_CUSTOMER WHERE CUST_CODE = @p_cust_code)
    BEGIN
      RAISERROR('Customer code not found.', 16, 1)
      RETURN
    END
    UPDATE CS_CUSTOMER SET CUST_ABV = @p_cust_abv, CUST_NAME = @p_cust_name, OFFICE = @p_office, OFFICE_ZIP = @p_office_zip,
      OFFICE_TEL = @p_office_tel, FACTORY = @p_factory, FACTORY_ZIP = @p_factory_zip, FACTORY_TEL = @p_factory_tel, BOI = @p_boi,
      STICKER_FLAG = @p_sticker_flag, SPC_TWOLINE = @SPC1, SPC_TWOLINE2 = @SPC2, CPO_FLAG = @CPO, PRODUCT = @p_product,
      CREDIT = @p_credit, CONTACT = @p_contact, POSITION = @p_position, SALEMAN = @p_saleman, ADDRESS1 = @p_address1,
      ADDRESS2 = @p_address2, PAY_TYPE = @p_PAY_TYPE, PAY_DAY = @p_PAY_DAY, BANK_CODE = @p_BANK_CODE,
      USER_ID = @P_USER_ID, UPDATE_TIME = GETDATE()
    WHERE CUST_CODE = @p_cust_code
  END
END
GO
CREATE PROCEDURE RF002_PROC002
  @p_cust_code VARCHAR(20),
  @P_USER_ID VARCHAR(20) = NULL
AS
BEGIN
  UPDATE CS_CUSTOMER SET CANCEL_FLAG = '*', USER_ID = @P_USER_ID, UPDATE_TIME = GETDATE() WHERE CUST_CODE = @p_cust_code
END
GO
CREATE PROCEDURE RF002_PROC003
  @p_cust_code VARCHAR(20),
  @P_USER_ID VARCHAR(20) = NULL
AS
BEGIN
  UPDATE CS_CUSTOMER SET CANCEL_FLAG = NULL, USER_ID = @P_USER_ID, UPDATE_TIME = GETDATE() WHERE CUST_CODE = @p_cust_code
END
GO
