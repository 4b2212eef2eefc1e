-- The setup wizard fills in the login name and its generated password.
CREATE OR REPLACE USER '[SQLLOGINNAME]'@'%' IDENTIFIED BY '[PASSWORD]', '[SQLLOGINNAME]'@'localhost' IDENTIFIED BY '[PASSWORD]';
GRANT ALL PRIVILEGES ON [passwordstate5].* TO '[SQLLOGINNAME]'@'%', '[SQLLOGINNAME]'@'localhost';
