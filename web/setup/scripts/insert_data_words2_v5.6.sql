USE passwordstate5;

INSERT INTO [Words] (Word) VALUES ('born'), ('both'), ('bowl'), ('brave'), ('bread'), ('brick'), ('bridge'), ('bright'), ('brown'), ('build'), ('burn'), ('busy'), ('cable'), ('cake'), ('calm'), ('camp'), ('card'), ('care'), ('cart'), ('case'), ('cash'), ('cast'), ('cave');
