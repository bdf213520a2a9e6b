-- Material file (RF003): add / update, cancel, re-use.
-- The unit prices and commission come as the screen's text ("1,000.00"): the thousands separators are dropped before converting.
CREATE PROCEDURE RF003_PROC001
  @p_ACTION VARCHAR(1),
  @p_mat_code VARCHAR(30),
  @p_mat_kind VARCHAR(20) = NULL,
  @p_mat_type VARCHAR(20) = NULL,
  @p_mat_spec VARCHAR(50) = NULL,
  @p_mat_abv VARCHAR(10) = NULL,
  @p_mat_thick DECIMAL(18,4) = NULL,
  @p_remarks NVARCHAR(255) = NULL,
  @p_coating VARCHAR(50) = NULL,
  @p_chem_treatment VARCHAR(50) = NULL,
  @p_nominal VARCHAR(50) = NULL,
  @p_QUALITY VARCHAR(50) = NULL,
  @p_SMALL_LOT VARCHAR(50) = NULL,
  @p_PACKING_WT VARCHAR(50) = NULL,
  @p_TOL_UNIT_PRICE NVARCHAR(30) = NULL,
  @p_OTHER_UNIT_PRICE NVARCHAR(30) = NULL,
  @p_COMMISSION NVARCHAR(30) = NULL,
  @p_MAKER_NAME NVARCHAR(100) = NULL,
  @p_logo_id1 VARCHAR(10) = NULL,
  @p_logo_id2 VARCHAR(10) = NULL,
  @p_logo_id3 VARCHAR(10) = NULL,
  @p_USER_ID VARCHAR(20) = NULL
AS
BEGIN
  IF @p_ACTION = 'A'
  BEGIN
    IF EXISTS (SELECT MAT_CODE FROM CS_MATERIAL WHERE MAT_CODE = @p_mat_code)
    BEGIN
      RAISERROR('Material code already exists.', 16, 1)
      RETURN
    END
    INSERT INTO CS_MATERIAL (MAT_CODE, MAT_KIND, MAT_TYPE, MAT_SPEC, MAT_ABV, MAT_THICK, REMARKS, LOGO_ID1, LOGO_ID2, LOGO_ID3,
      COATING, CHEM_TREATMENT, NOMINAL, QUALITY, MAKER_NAME, SMALL_LOT, PACKING_WT, TOL_UNIT_PRICE, OTHER_UNIT_PRICE, COMMISSION,
      CANCEL_FLAG, USER_ID, UPDATE_TIME)
    VALUES (@p_mat_code, @p_mat_kind, @p_mat_type, @p_mat_spec, @p_mat_abv, @p_mat_thick, @p_remarks, @p_logo_id1, @p_logo_id2, @p_logo_id3,
      @p_coating, @p_chem_treatment, @p_nominal, @p_QUALITY, @p_MAKER_NAME, @p_SMALL_LOT, @p_PACKING_WT, CONVERT(DECIMAL(18,4), REPLACE(@p_TOL_UNIT_PRICE, ',', '')),
      CONVERT(DECIMAL(18,4), REPLACE(@p_OTHER_UNIT_PRICE, ',', '')), CONVERT(DECIMAL(18,4), REPLACE(@p_COMMISSION, ',', '')), NULL, @p_USER_ID, GETDATE())
  END
  ELSE
  BEGIN
    IF NOT EXISTS (SELECT MAT_CODE FROM CS_MATERIAL WHERE MAT_CODE = @p_mat_code)
    BEGIN
      RAISERROR('Material code not found.', 16, 1)
      RETURN
    END
    UPDATE CS_MATERIAL SET MAT_KIND = @p_mat_kind, MAT_TYPE = @p_mat_type, MAT_SPEC = @p_mat_spec, MAT_ABV = @p_mat_abv,
      MAT_THICK = @p_mat_thick, REMARKS = @p_remarks, LOGO_ID1 = @p_logo_id1, LOGO_ID2 = @p_logo_id2, LOGO_ID3 = @p_logo_id3,
      COATING = @p_coating, CHEM_TREATMENT = @p_chem_treatment, NOMINAL = @p_nominal, QUALITY = @p_QUALITY,
      MAKER_NAME = @p_MAKER_NAME, SMALL_LOT = @p_SMALL_LOT, PACKING_WT = @p_PACKING_WT, TOL_UNIT_PRICE = CONVERT(DECIMAL(18,4), REPLACE(@p_TOL_UNIT_PRICE, ',', '')),
      OTHER_UNIT_PRICE = CONVERT(DECIMAL(18,4), REPLACE(@p_OTHER_UNIT_PRICE, ',', '')), COMMISSION = CONVERT(DECIMAL(18,4), REPLACE(@p_COMMISSION, ',', '')), USER_ID = @p_USER_ID, UPDATE_TIME = GETDATE()
    WHERE MAT_CODE = @p_mat_code
  END
END
GO
CREATE PROCEDURE RF003_PROC002
  @p_mat_code VARCHAR(30),
  @p_USER_ID VARCHAR(20) = NULL
AS
BEGIN
  UPDATE CS_MATERIAL SET CANCEL_FLAG = '*', USER_ID = @p_USER_ID, UPDATE_TIME = GETDATE() WHERE MAT_CODE = @p_mat_code
END
GO
CREATE PROCEDURE RF003_PROC003
  @p_mat_code VARCHAR(30),
  @p_USER_ID VARCHAR(20) = NULL
AS
BEGIN
  UPDATE CS_MATERIAL SET CANCEL_FLAG = NULL, USER_ID = @p_USER_ID, UPDATE_TIME = GETDATE() WHERE MAT_CODE = @p_mat_code
END
GO
