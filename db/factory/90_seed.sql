-- The first program user (log in as ADMIN / admin); PASSWORD is compared as plain text (InputDBUserForm).
INSERT INTO CS_USER (ID, NAME, PASSWORD, [LEVEL], GL_LEVEL, MANAGER_FLAG, ACCOUNT_FLAG, GROUP_ID, DEP, EDIT_ASSET_STATUS, DOMAIN_USER)
VALUES ('ADMIN', 'Administrator', 'admin', '9', '9', '*', '*', 'ADMIN', 'ACC', '*', NULL)
GO
