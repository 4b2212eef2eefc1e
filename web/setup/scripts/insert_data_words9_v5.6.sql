USE passwordstate5;

INSERT INTO [Words] (Word) VALUES ('nest'), ('night'), ('noble'), ('north'), ('novel'), ('ocean'), ('olive'), ('orange'), ('owl'), ('paint'), ('paper'), ('park'), ('pearl'), ('pencil'), ('piano'), ('pilot'), ('plain'), ('plant'), ('plate'), ('pond'), ('quiet'), ('rain');
