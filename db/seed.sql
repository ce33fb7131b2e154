-- The first manager: one employee and the account that signs in as admin / admin.
-- @PHOTO@ is replaced by the absolute path of db/photo.png when the seed is loaded.
insert into employe values (1, 'Admin', 'Admin', date '1990-01-01', 'H', 'RH', 'CDI', date '2020-01-01', date '2030-12-31', 30, '@PHOTO@');
insert into connectionresponsable values (1, 'admin', 'admin', 'admin@example.com');
