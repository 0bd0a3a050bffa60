-- Stock: one row per product code, whose counts and cost grow with each purchase.
CREATE TABLE factureachat (codep TEXT, nomp TEXT, nbrecarton TEXT, nbrepiece TEXT, nbregpiece TEXT, prixc TEXT, prixp TEXT, prixvente TEXT, val TEXT, datf TEXT, numfac TEXT, gangne TEXT, prixg TEXT);
