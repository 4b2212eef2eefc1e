USE passwordstate5;

INSERT INTO [Words] (Word) VALUES ('king'), ('kite'), ('knee'), ('lake'), ('lamp'), ('land'), ('large'), ('laser'), ('leaf'), ('lemon'), ('level'), ('light'), ('lion'), ('list'), ('lucky'), ('magic'), ('maple'), ('march'), ('metal'), ('mild'), ('mint'), ('moon'), ('motor');
