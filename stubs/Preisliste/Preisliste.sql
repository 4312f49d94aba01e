-- The price list of the stand-in download server (stubs/Preisliste): the modules that the licence
-- dialog orders, by the article numbers its code names. "Daten generieren" sets Bestellen and anzahl.

INSERT INTO Preisliste (Modul, ArtNr, Preis, Bestellen, anzahl, [gültig]) VALUES
  ('Grundmodul', 9900, 199, 'NEIN', 1, '2026'),
  ('Dongle', 9901, 49, 'NEIN', 1, '2026'),
  ('Auswertungen', 9902, 49, 'NEIN', 1, '2026'),
  ('Lieferanten', 9903, 49, 'NEIN', 1, '2026'),
  ('Offene Posten', 9904, 79, 'NEIN', 1, '2026'),
  ('Bestellwesen', 9905, 79, 'NEIN', 1, '2026'),
  ('Lagerführung', 9906, 79, 'NEIN', 1, '2026'),
  ('Seriennummern', 9907, 49, 'NEIN', 1, '2026'),
  ('Netzwerk', 9908, 99, 'NEIN', 1, '2026'),
  ('Zusatzclient', 9909, 49, 'NEIN', 1, '2026');
