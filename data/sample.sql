-- R2S Editor sample database. Make it with: sqlite3 sample.db < data/sample.sql
-- Records holds one stored value per GlobalState array slot: Field is the array's name, Row and
-- Col its indexes (Col 0 for one-dimensional arrays). Record is the record set: 0 = shared lists,
-- 1 = artists, 2 = bands.
CREATE TABLE Records (Record INTEGER, Field TEXT, Row INTEGER, Col INTEGER, Value);

-- Record labels (TextList97)
INSERT INTO Records VALUES
 (0, 'TextList97', 0, 0, 'Northern Records'),
 (0, 'TextList97', 1, 0, 'Blue Harbour Music'),
 (0, 'TextList97', 2, 0, 'Sunset Sound');

-- Artists: first and last name, continent, country, genre, band, contract, Europe reputation
INSERT INTO Records VALUES
 (1, 'TextList10', 0, 0, 'Anna'),   (1, 'TextList11', 0, 0, 'Berg'),
 (1, 'TextList10', 1, 0, 'Marco'),  (1, 'TextList11', 1, 0, 'Rossi'),
 (1, 'TextList10', 2, 0, 'Lena'),   (1, 'TextList11', 2, 0, 'Vogel'),
 (1, 'TextList12', 0, 0, 'Europe'), (1, 'TextList13', 0, 0, 'Germany'), (1, 'TextList16', 0, 0, 'Pop'),
 (1, 'TextList12', 1, 0, 'Europe'), (1, 'TextList13', 1, 0, 'Italy'),   (1, 'TextList16', 1, 0, 'Rock'),
 (1, 'TextList12', 2, 0, 'Europe'), (1, 'TextList13', 2, 0, 'Germany'), (1, 'TextList16', 2, 0, 'Pop'),
 (1, 'TextList17', 1, 0, 'The Lanterns'), (1, 'FlagList3', 1, 0, 1),
 (1, 'NumberList59', 0, 0, 8),  (1, 'WideList6', 0, 0, 100000), (1, 'WideList7', 0, 0, 5000),
 (1, 'NumberList59', 1, 0, 12), (1, 'WideList6', 1, 0, 250000), (1, 'WideList7', 1, 0, 20000),
 (1, 'NumberList59', 2, 0, 10), (1, 'WideList6', 2, 0, 50000),  (1, 'WideList7', 2, 0, 2500),
 (1, 'NumberTable4', 0, 0, 60), (1, 'NumberTable4', 0, 1, 35),
 (1, 'NumberTable4', 1, 3, 70), (1, 'NumberTable4', 2, 0, 45);

-- Anna Berg and Lena Vogel are in a relationship
INSERT INTO Records VALUES
 (1, 'TextList35', 0, 0, 'Lena Vogel'), (1, 'StampList11', 0, 0, '2024-05-01'), (1, 'FlagList36', 0, 0, 1),
 (1, 'TextList35', 2, 0, 'Anna Berg'),  (1, 'StampList11', 2, 0, '2024-05-01'), (1, 'FlagList36', 2, 0, 1);

-- Bands (TextList36): genre, label, continent, country, an ability, Europe reputation
INSERT INTO Records VALUES
 (2, 'TextList36', 0, 0, 'The Lanterns'), (2, 'TextList37', 0, 0, 'Rock'), (2, 'TextList38', 0, 0, 'Northern Records'),
 (2, 'TextList39', 0, 0, 'Europe'), (2, 'TextList40', 0, 0, 'Italy'), (2, 'NumberList93', 0, 0, 70),
 (2, 'NumberTable18', 0, 3, 55),
 (2, 'TextList36', 1, 0, 'Night Owls'), (2, 'TextList37', 1, 0, 'Pop'), (2, 'TextList38', 1, 0, 'Sunset Sound'),
 (2, 'TextList39', 1, 0, 'Europe'), (2, 'TextList40', 1, 0, 'Germany'), (2, 'NumberList93', 1, 0, 55),
 (2, 'FlagList40', 0, 0, 1), (2, 'FlagList40', 1, 0, 1);

-- Night Owls has a 360 contract: albums, albums remaining, royalty, lump sum, tour rate, marketing
INSERT INTO Records VALUES
 (2, 'FlagList46', 1, 0, 1), (2, 'NumberList139', 1, 0, 3), (2, 'NumberList140', 1, 0, 2),
 (2, 'NumberList147', 1, 0, 15), (2, 'WideList59', 1, 0, 400000), (2, 'NumberList146', 1, 0, 20),
 (2, 'WideList60', 1, 0, 75000), (2, 'WideList61', 1, 0, 50000);
