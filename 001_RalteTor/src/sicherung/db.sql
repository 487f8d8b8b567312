-- db.sql: creates the MySQL database (default name of the network settings), imported by sqlinstallation before install.sql.
CREATE DATABASE IF NOT EXISTS `raltetor` DEFAULT CHARACTER SET utf8mb4;
