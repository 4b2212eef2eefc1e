USE passwordstate5;

INSERT INTO [Words] (Word) VALUES ('frame'), ('fresh'), ('frog'), ('front'), ('fruit'), ('game'), ('garden'), ('gate'), ('gift'), ('glad'), ('glass'), ('glow'), ('goat'), ('gold'), ('golf'), ('good'), ('grain'), ('grape'), ('grass'), ('green'), ('grey'), ('grid'), ('guide');
