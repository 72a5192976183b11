-- The database of Like It or Dislike It!: the tables, categories, connection user and stored
-- procedures that src/clsDatabase.vb calls. Load it as root: mariadb < database/schema.sql
CREATE DATABASE IF NOT EXISTS likeit;
USE likeit;

CREATE TABLE IF NOT EXISTS tblUsers (
    userID INT AUTO_INCREMENT PRIMARY KEY,
    userUsername VARCHAR(50) NOT NULL,
    userPassword VARCHAR(64) NOT NULL,
    userFirstName VARCHAR(50) NOT NULL,
    userLastName VARCHAR(50) NOT NULL
);

CREATE TABLE IF NOT EXISTS tblArticles (
    artID INT AUTO_INCREMENT PRIMARY KEY,
    artTitle VARCHAR(100) NOT NULL,
    artURL VARCHAR(255) NOT NULL,
    artDescription VARCHAR(90) NOT NULL,
    artCategory VARCHAR(50) NOT NULL,
    artVotes INT NOT NULL DEFAULT 0,
    artDate DATETIME NOT NULL
);

CREATE TABLE IF NOT EXISTS tblCategories (
    catName VARCHAR(50) PRIMARY KEY
);

INSERT IGNORE INTO tblCategories (catName) VALUES ('Sports'), ('Technology'), ('Politics'), ('Religion'), ('Others');

-- The user of the connection string in src/My Project/Settings.Designer.vb.
CREATE USER IF NOT EXISTS 'likeit'@'localhost' IDENTIFIED BY 'likeit';
GRANT ALL PRIVILEGES ON likeit.* TO 'likeit'@'localhost';

CREATE OR REPLACE PROCEDURE StoredProcedureCreateNewUserGetUsernames()
    SELECT userUsername FROM tblUsers;

CREATE OR REPLACE PROCEDURE StoredProcedureCreateNewUser(IN username VARCHAR(50), IN password VARCHAR(64), IN firstName VARCHAR(50), IN lastName VARCHAR(50))
    INSERT INTO tblUsers (userUsername, userPassword, userFirstName, userLastName) VALUES (username, password, firstName, lastName);

CREATE OR REPLACE PROCEDURE StoredProcedureVerifyCredentials(IN username VARCHAR(50))
    SELECT userPassword FROM tblUsers WHERE userUsername = username;

CREATE OR REPLACE PROCEDURE StoredProcedureGetUserInfo(IN username VARCHAR(50))
    SELECT userID, userUsername, userPassword, userFirstName, userLastName FROM tblUsers WHERE userUsername = username;

-- A new article is submitted now, with no votes.
CREATE OR REPLACE PROCEDURE StoredProcedureSubmitArticles(IN title VARCHAR(100), IN url VARCHAR(255), IN description VARCHAR(90), IN category VARCHAR(50))
    INSERT INTO tblArticles (artTitle, artURL, artDescription, artCategory, artVotes, artDate) VALUES (title, url, description, category, 0, NOW());

-- Both add the votes (+1 or -1) to the count of the article with that title.
CREATE OR REPLACE PROCEDURE StoredProcedureUpdateNewArticleCount(IN votes INT, IN articleName VARCHAR(100))
    UPDATE tblArticles SET artVotes = artVotes + votes WHERE artTitle = articleName;

CREATE OR REPLACE PROCEDURE StoredProcedureUpdateTopArticleCount(IN votes INT, IN articleName VARCHAR(100))
    UPDATE tblArticles SET artVotes = artVotes + votes WHERE artTitle = articleName;

-- The three newest, newest first.
CREATE OR REPLACE PROCEDURE StoredProcedureLoadNewArticles()
    SELECT artTitle, artURL, artDescription, artCategory, artVotes, artDate FROM tblArticles ORDER BY artDate DESC, artID DESC LIMIT 3;

-- The three with most votes, most first.
CREATE OR REPLACE PROCEDURE StoredProcedureLoadTopArticles()
    SELECT artTitle, artURL, artDescription, artCategory, artVotes, artDate FROM tblArticles ORDER BY artVotes DESC LIMIT 3;

CREATE OR REPLACE PROCEDURE StoredProcedureGetCategories()
    SELECT catName FROM tblCategories;
