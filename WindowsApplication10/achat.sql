-- Purchase invoices (one row per invoice line) and the invoice list, as Form1 writes them.
CREATE TABLE factureachat (codep TEXT, nomp TEXT, nbrecarton TEXT, nbrepiece TEXT, nbregpiece TEXT, prixc TEXT, prixp TEXT, prixvente TEXT, val TEXT, datf TEXT, numfac TEXT, gangne TEXT, prixg TEXT);
CREATE TABLE listefacture (numf TEXT, datf TEXT, somm TEXT);
