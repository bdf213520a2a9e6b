-- LOCKED 'Y' when the accounting month of @p_process_date ('yyyy-mm-dd') is closed in CS_YEARMONTH_LOCK.
CREATE PROCEDURE IS_YEARMONTH_LOCKED_ACCOUNT
  @p_process_date VARCHAR(10) = NULL
AS
BEGIN
  DECLARE @LOCKED VARCHAR(1)
  DECLARE @D DATETIME
  SET @LOCKED = 'N'
  IF ISNULL(@p_process_date, '') <> ''
  BEGIN
    SET @D = CONVERT(DATETIME, @p_process_date, 20)
    IF EXISTS (SELECT LOCK_FLAG FROM CS_YEARMONTH_LOCK
               WHERE LOCK_YEAR = YEAR(@D) AND LOCK_MONTH = MONTH(@D) AND LOCK_FLAG = '*')
      SET @LOCKED = 'Y'
  END
  SELECT @LOCKED AS LOCKED
END
GO
