USE passwordstate5;

INSERT INTO [Words] (Word) VALUES ('echo'), ('edge'), ('eight'), ('enjoy'), ('equal'), ('exit'), ('face'), ('fair'), ('fall'), ('farm'), ('fast'), ('field'), ('film'), ('fire'), ('fish'), ('five'), ('flag'), ('flat'), ('flour'), ('fold'), ('food'), ('foot'), ('forest'), ('fork');
