USE passwordstate5;

INSERT INTO [Words] (Word) VALUES ('chair'), ('chalk'), ('charm'), ('chart'), ('chess'), ('chief'), ('child'), ('city'), ('clay'), ('clean'), ('clock'), ('cloud'), ('coal'), ('coast'), ('coat'), ('code'), ('coin'), ('cold'), ('cook'), ('cool'), ('copy'), ('corn'), ('cost');
