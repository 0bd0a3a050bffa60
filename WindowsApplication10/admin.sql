-- Users and their logins, the stock list, and expenses, as adminDataSet reads them.
CREATE TABLE entrer (username TEXT, pass TEXT, datebegin TEXT, salaire TEXT, type TEXT, tempd TEXT, temps TEXT, dated TEXT, masrouf TEXT, ismmasrouf TEXT);
CREATE TABLE list (codep TEXT, nomp TEXT, nbre TEXT, prixp DECIMAL, prixg DECIMAL);
CREATE TABLE masrouf (username TEXT, dated TEXT, argents TEXT, sabab TEXT, timem TEXT);
CREATE TABLE temp (username TEXT, datd TEXT, dats TEXT, datee TEXT);
