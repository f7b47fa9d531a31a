-- Data of the DRAVADEX stand-in: the table T_DLLS, whose rows with chekupdate=1 UpdateQUANETIA downloads.
-- web_path points at the local download server (stubs/files/, user updater, password secret).
CREATE TABLE T_DLLS (filename TEXT, web_user TEXT, web_pass TEXT, web_path TEXT, file2download TEXT, chekupdate INTEGER);
INSERT INTO T_DLLS VALUES ('readme', 'updater', 'secret', 'http://127.0.0.1:8081/', 'readme.txt', 1);
INSERT INTO T_DLLS VALUES ('settings', 'updater', 'secret', 'http://127.0.0.1:8081/', 'settings.ini', 1);
INSERT INTO T_DLLS VALUES ('missing', 'updater', 'secret', 'http://127.0.0.1:8081/', 'missing.txt', 1);
INSERT INTO T_DLLS VALUES ('wrong password', 'updater', 'wrong', 'http://127.0.0.1:8081/', 'private.txt', 1);
INSERT INTO T_DLLS VALUES ('outside', 'updater', 'secret', 'http://127.0.0.1:8081/', '..\outside.txt', 1);
INSERT INTO T_DLLS VALUES ('zip archive', 'updater', 'secret', 'http://127.0.0.1:8081/', 'update.zip', 1);
INSERT INTO T_DLLS VALUES ('rar archive', 'updater', 'secret', 'http://127.0.0.1:8081/', 'update.rar', 1);
INSERT INTO T_DLLS VALUES ('old', 'updater', 'secret', 'http://127.0.0.1:8081/', 'old.txt', 0);
