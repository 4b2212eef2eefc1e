USE passwordstate5;

INSERT INTO [Words] (Word) VALUES ('hand'), ('happy'), ('harbor'), ('heart'), ('heavy'), ('hill'), ('home'), ('honey'), ('hope'), ('horse'), ('hotel'), ('house'), ('idea'), ('iron'), ('island'), ('jacket'), ('jelly'), ('jewel'), ('juice'), ('jump'), ('kettle'), ('key');
