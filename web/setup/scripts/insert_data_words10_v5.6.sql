USE passwordstate5;

INSERT INTO [Words] (Word) VALUES ('river'), ('road'), ('robin'), ('rock'), ('rose'), ('round'), ('ruby'), ('sail'), ('salt'), ('sand'), ('silver'), ('smile'), ('snow'), ('solar'), ('spring'), ('star'), ('stone'), ('storm'), ('sugar'), ('table'), ('tiger'), ('tower'), ('wind');
