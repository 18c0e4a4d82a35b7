-- Schema of bilsem_data.MDB, the program's own tables. A missing database file is made from
-- this script; the column order is the one the forms' grids and the Insert queries use.
CREATE TABLE ogrenciler (adi_soyadi TEXT, sinifi TEXT, ders_gunu TEXT, secimleri TEXT, miktar INTEGER, numarasi TEXT);
CREATE TABLE verilen_dersler (ders_adi TEXT);
CREATE TABLE kurum_bilgi1 (secim2 INTEGER, secim3 INTEGER, secim4 INTEGER, secim5 INTEGER, secim6 INTEGER, secim7 INTEGER, secim8 INTEGER, secim9 INTEGER, secim10 INTEGER, secim11 INTEGER, secim12 INTEGER, max2 INTEGER, max3 INTEGER, max4 INTEGER, max5 INTEGER, max6 INTEGER, max7 INTEGER, max8 INTEGER, max9 INTEGER, max10 INTEGER, max11 INTEGER, max12 INTEGER, kacar2 INTEGER, kacar3 INTEGER, kacar4 INTEGER, kacar5 INTEGER, kacar6 INTEGER, kacar7 INTEGER, kacar8 INTEGER, kacar9 INTEGER, kacar10 INTEGER, kacar11 INTEGER, kacar12 INTEGER, secim1 INTEGER, max1 INTEGER, kacar1 INTEGER);
CREATE TABLE seviyeler (sinif1 TEXT, sinif2 TEXT, sinif3 TEXT, sinif4 TEXT, sinif5 TEXT, sinif6 TEXT, sinif7 TEXT, sinif8 TEXT, sinif9 TEXT, sinif10 TEXT, sinif11 TEXT, sinif12 TEXT);
CREATE TABLE Mebbis (kullanici_adi TEXT, sifre TEXT);
CREATE TABLE ogretmenler (adi_soyadi TEXT, bransi TEXT, max_ders INTEGER);
CREATE TABLE ogretmen_ders (ogretmen_adi TEXT, sinif_duzeyi TEXT, ders_adi TEXT, ana_bransi TEXT);
CREATE TABLE gruplar (grup_adi TEXT, hds INTEGER, ogretmeni TEXT, bransi TEXT, mevcut INTEGER, max_mevcut INTEGER, acilan_grup_adeti INTEGER, mevcudu INTEGER);
CREATE TABLE atamalar (ogrenci_adi TEXT, ogrenci_sinifi TEXT, atanan_dersler TEXT, miktar INTEGER);
CREATE TABLE atama_ogrenci_sinif (adi TEXT, sinifi TEXT, atandigi_sinif TEXT);
CREATE TABLE atama_sinif_ders (sinif TEXT, ders_adi TEXT, hds INTEGER);
CREATE TABLE atama_ogretmen_ders (adi TEXT, bransi TEXT, dersler TEXT, hdsler TEXT);
CREATE TABLE atama_ders_adlari (ders_adi TEXT, kisa_adi TEXT, hds INTEGER);
