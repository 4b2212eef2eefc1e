-- Proves the login may create and drop a database.
DROP DATABASE IF EXISTS [setup_testdatabase];
CREATE DATABASE [setup_testdatabase];
DROP DATABASE [setup_testdatabase];
