-- Stand-in for the live gold price feed, which fills `Gold Price` from outside the program:
-- one EUR row and one USD row, each for one ounce of 24 karat gold.
REPLACE INTO goldpricesql.`Gold Price` (`ID`, `Date`, `Value`, `Currency`, `Measure`, `Karat`, `Total`, `USD`) VALUES
  (1, '2026-12-14', 1, 'Ounce', 'EUR', 24, 2000.00, 1.08),
  (2, '2026-12-14', 1, 'Ounce', 'USD', 24, 2160.00, 1.08);
