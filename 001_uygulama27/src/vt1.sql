CREATE TABLE bilgiler (adi TEXT, soyadi TEXT, fakulte TEXT, bolum TEXT);
