-- Schema of the e-portfolio database: every table and column that the program's SQL reads or writes.
-- Text columns default to '' because the forms read a new student's empty fields with GetString.
CREATE DATABASE IF NOT EXISTS phinmaui_eportfolio CHARACTER SET utf8mb4;
USE phinmaui_eportfolio;

CREATE TABLE IF NOT EXISTS student_basic_info (
  id VARCHAR(255) NOT NULL PRIMARY KEY,
  password VARCHAR(255) NOT NULL DEFAULT '',
  firstname VARCHAR(255) NOT NULL DEFAULT '',
  lastname VARCHAR(255) NOT NULL DEFAULT '',
  middleinitial VARCHAR(255) NOT NULL DEFAULT '',
  birthdate VARCHAR(255) NOT NULL DEFAULT '',
  cellno VARCHAR(255) NOT NULL DEFAULT '',
  facebook VARCHAR(255) NOT NULL DEFAULT '',
  email VARCHAR(255) NOT NULL DEFAULT '',
  course VARCHAR(255) NOT NULL DEFAULT '',
  yearlevel VARCHAR(255) NOT NULL DEFAULT '',
  exp_grad_date VARCHAR(255) NOT NULL DEFAULT '',
  status VARCHAR(255) NOT NULL DEFAULT '',
  street_brgy VARCHAR(255) NOT NULL DEFAULT '',
  city_town VARCHAR(255) NOT NULL DEFAULT '',
  province VARCHAR(255) NOT NULL DEFAULT '',
  objectives TEXT NOT NULL DEFAULT '',
  pri VARCHAR(255) NOT NULL DEFAULT '',
  sec VARCHAR(255) NOT NULL DEFAULT '',
  ter VARCHAR(255) NOT NULL DEFAULT ''
);

CREATE TABLE IF NOT EXISTS pictures (
  id VARCHAR(255) NOT NULL PRIMARY KEY,
  photo LONGBLOB NOT NULL
);

CREATE TABLE IF NOT EXISTS skills_list (
  id VARCHAR(255) NOT NULL,
  skill VARCHAR(255) NOT NULL DEFAULT '',
  years_of_experience VARCHAR(255) NOT NULL DEFAULT '',
  proficiency VARCHAR(255) NOT NULL DEFAULT ''
);

CREATE TABLE IF NOT EXISTS languages (
  id VARCHAR(255) NOT NULL,
  language VARCHAR(255) NOT NULL DEFAULT '',
  written_proficiency VARCHAR(255) NOT NULL DEFAULT '',
  spoken_proficiency VARCHAR(255) NOT NULL DEFAULT ''
);

-- portfolio_id is the entry's own key; id holds the student's id, as in the other tables.
CREATE TABLE IF NOT EXISTS portfolio (
  portfolio_id INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  id VARCHAR(255) NOT NULL,
  title VARCHAR(255) NOT NULL DEFAULT '',
  description TEXT NOT NULL DEFAULT '',
  category VARCHAR(255) NOT NULL DEFAULT '',
  published VARCHAR(255) NOT NULL DEFAULT '',
  publishedby VARCHAR(255) NOT NULL DEFAULT '',
  skill VARCHAR(255) NOT NULL DEFAULT '',
  picture LONGBLOB NULL
);

CREATE TABLE IF NOT EXISTS student_logs_update (
  id VARCHAR(255) NOT NULL,
  firstname VARCHAR(255) NOT NULL DEFAULT '',
  lastname VARCHAR(255) NOT NULL DEFAULT '',
  details VARCHAR(255) NOT NULL DEFAULT '',
  date_updated VARCHAR(255) NOT NULL DEFAULT ''
);

CREATE TABLE IF NOT EXISTS achievements (
  id VARCHAR(255) NOT NULL,
  descriptions VARCHAR(255) NOT NULL DEFAULT '',
  year_taken VARCHAR(255) NOT NULL DEFAULT ''
);

CREATE TABLE IF NOT EXISTS certifications (
  id VARCHAR(255) NOT NULL,
  descriptions VARCHAR(255) NOT NULL DEFAULT '',
  year_taken VARCHAR(255) NOT NULL DEFAULT ''
);

CREATE TABLE IF NOT EXISTS seminars (
  id VARCHAR(255) NOT NULL,
  descriptions VARCHAR(255) NOT NULL DEFAULT '',
  year_attended VARCHAR(255) NOT NULL DEFAULT ''
);

CREATE TABLE IF NOT EXISTS `references` (
  id VARCHAR(255) NOT NULL,
  name VARCHAR(255) NOT NULL DEFAULT '',
  relationship VARCHAR(255) NOT NULL DEFAULT '',
  company VARCHAR(255) NOT NULL DEFAULT '',
  position VARCHAR(255) NOT NULL DEFAULT '',
  phone VARCHAR(255) NOT NULL DEFAULT '',
  email VARCHAR(255) NOT NULL DEFAULT ''
);
