CREATE TABLE anatablo (tarih TEXT, bolge TEXT, il TEXT, havadurumukodu INTEGER, havadurumu TEXT, yorum TEXT);
