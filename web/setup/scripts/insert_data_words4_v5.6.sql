USE passwordstate5;

INSERT INTO [Words] (Word) VALUES ('dance'), ('dark'), ('dawn'), ('deal'), ('deep'), ('desk'), ('dial'), ('dish'), ('dock'), ('door'), ('dove'), ('draw'), ('dream'), ('dress'), ('drink'), ('drop'), ('drum'), ('duck'), ('dust'), ('eagle'), ('early'), ('earth'), ('east'), ('easy');
