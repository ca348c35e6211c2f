CREATE TABLE giris (kuladi TEXT, sifre TEXT);
