USE passwordstate5;

INSERT INTO [Words] (Word) VALUES ('able'), ('acid'), ('aged'), ('also'), ('area'), ('army'), ('away'), ('baby'), ('back'), ('ball'), ('band'), ('bank'), ('base'), ('bath'), ('bear'), ('beat'), ('bell'), ('belt'), ('bird'), ('blue'), ('boat'), ('body'), ('bone'), ('book'), ('boot');
