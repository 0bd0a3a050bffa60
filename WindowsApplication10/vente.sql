-- Sales invoice lines, as venteDataSet reads them.
CREATE TABLE factureachat (codep TEXT, nomp TEXT, nbrep DECIMAL, prixap DECIMAL, prixgp DECIMAL, prixvp DECIMAL, prixvgp DECIMAL, maksebp DECIMAL, maksebg DECIMAL, numf TEXT, datf TEXT, ismi TEXT, timev TEXT);
