-- BellaZo seed rows for a first login: company 1 (FIRMA_REF "001"), one line, one active branch
-- unit ('ŞUBE MÜDÜRLÜĞÜ') with its invoice/ATF serials and numbers, and the account ADMIN / admin
-- (USER_YETKI 'WELVIREX_ADMIN') in that unit. Load after schema.sql (stubs/db.sh does this).

INSERT INTO welvirex_firma(ref_kodu, kisa_adi, uzun_adi, adres, ilce_adi, sehir_adi,
    kgds_fiyati, dosya_fiyati, sigorta_orani, kdv_orani, on_deger)
  VALUES (1, 'WELVIREX YAZILIM', 'WELVIREX YAZILIM LİMİTED ŞİRKETİ', 'MERKEZ MAHALLESİ', 'ÇANKAYA', 'ANKARA',
    0, 0, 0, 18, true);

INSERT INTO welvirex_001_hatlar(ref_kodu, hat_adi, user_ref) VALUES (1, 'MERKEZ HAT', 1);

INSERT INTO welvirex_001_birimler(ref_kodu, birim_kodu, birim_adi, birim_tipi, adres, ilce_adi, sehir_adi,
    fatura_seri, fatura_no, atf_seri, atf_no, kasa_tarihi, active, hat_ref, bolge_ref, aktarma_ref, firma_ref)
  VALUES (1, '101', 'MERKEZ ŞUBE', 'ŞUBE MÜDÜRLÜĞÜ', 'MERKEZ MAHALLESİ', 'ÇANKAYA', 'ANKARA',
    'A', '0000000000', 'B', '0000000000', '2000-09-29', true, 1, 1, 1, 1);

INSERT INTO welvirex_001_hesaplar(ref_kodu, adi_soyadi, hesap_adi, hesap_pass, birim_ref, hesap_unvani, user_yetki, active)
  VALUES (1, 'SİSTEM YÖNETİCİSİ', 'ADMIN', 'admin', 1, 'YÖNETİCİ', 'WELVIREX_ADMIN', true);

SELECT setval(pg_get_serial_sequence(t, 'ref_kodu'), 1)
  FROM unnest(ARRAY['welvirex_firma', 'welvirex_001_hatlar', 'welvirex_001_birimler', 'welvirex_001_hesaplar']) t;
