CREATE TABLE filmler (filmadi TEXT, yonetmeni TEXT, yapimyili INTEGER, yildizsay INTEGER, yorum TEXT);
