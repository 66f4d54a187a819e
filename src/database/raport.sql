-- Schema of the program's database (SQLite). A database file that does not exist yet is
-- created from this script, found beside it. Every column the program reads or writes. Text is
-- TEXT; the Yes/No columns are BOOLEAN (default No); the lookup tables compare text without
-- regard to case, as Access does.
CREATE TABLE ma_akreditasi (
  nsm TEXT, npsn TEXT, akreditasi TEXT, akreditasi_nomor TEXT, akreditasi_tanggal TEXT,
  akreditasi_akhir TEXT, akreditasi_nilai TEXT, statusdatatahun TEXT, statusdatasemester TEXT,
  create_date TEXT, create_by TEXT
);
CREATE TABLE ma_rekap_ptk (
  JumlahTenagaKependidikan_PNS_LK TEXT, JumlahTenagaKependidikan_PNS_PR TEXT,
  JumlahTenagaKependidikan_NPNS_LK TEXT, JumlahTenagaKependidikan_NPNS_PR TEXT,
  JumlahPendidikTotaltermasukKepala_PNS_LK TEXT, JumlahPendidikTotaltermasukKepala_PNS_PR TEXT,
  JumlahPendidikTotaltermasukKepala_NPNS_LK TEXT, JumlahPendidikTotaltermasukKepala_NPNS_PR TEXT,
  jml_kepala_pns_lk TEXT, jml_kepala_pns_pr TEXT,
  jml_kepala_npns_lk TEXT, jml_kepala_npns_pr TEXT, jml_wakil_kepala_pns_lk TEXT,
  jml_wakil_kepala_pns_pr TEXT, jml_wakil_kepala_npns_lk TEXT, jml_wakil_kepala_npns_pr TEXT,
  nss TEXT, tahun TEXT, semester TEXT
);
CREATE TABLE ma_ruang_kelas (
  id INTEGER PRIMARY KEY AUTOINCREMENT, kelas_tingkat TEXT, kelas_kurikulum TEXT,
  kelas_nama_ruang TEXT, kelas_laki TEXT, kelas_perempuan TEXT, kelas_wali TEXT, nsm TEXT,
  npsn TEXT, statusdatatahun TEXT, statusdatasemester TEXT, kelas_nama TEXT
);
CREATE TABLE ma_sarana (
  nss TEXT, milik_sendiri_sudah_sertifikat TEXT, milik_sendiri_belum_sertifikat TEXT,
  milik_sendiri_total TEXT, sewa_sudah_sertifikat TEXT, sewa_belum_sertifikat TEXT, sewa_total TEXT,
  Bangunan_sudah TEXT, LapanganOlahraga_sudah TEXT, Halaman_sudah TEXT, KebunTaman_sudah TEXT,
  Belumdigunakan_sudah TEXT, Bangunan_belum TEXT, LapanganOlahraga_belum TEXT, Halaman_belum TEXT,
  KebunTaman_belum TEXT, Belumdigunakan_belum TEXT, Bangunan_total TEXT,
  LapanganOlahraga_total TEXT, Halaman_total TEXT, KebunTaman_total TEXT, Belumdigunakan_total TEXT,
  RuangKelas_baik TEXT, RuangKepalaMadrasah_baik TEXT, RuangGuru_baik TEXT,
  RuangTataUsaha_baik TEXT, LaboratoriumFisika_baik TEXT, LaboratoriumKimia_baik TEXT,
  LaboratoriumBiologi_baik TEXT, LaboratoriumKomputer_baik TEXT, LaboratoriumBahasa_baik TEXT,
  RuangPerpustakaan_baik TEXT, RuangUsahaKesehatanSekolah_baik TEXT, RuangKeterampilan_baik TEXT,
  RuangKesenian_baik TEXT, RuangToiletGuru_baik TEXT, RuangToiletSiswa_baik TEXT,
  RuangBimbinganKonselingBK_baik TEXT, GedungSerbaGunaAula_baik TEXT, RuangOSIS_baik TEXT,
  RuangPramuka_baik TEXT, MasjidMusholla_baik TEXT, GedungRuangOlahraga_baik TEXT,
  RumahDinasGuru_baik TEXT, KamarAsramaSiswaPutra_baik TEXT, KamarAsramaSiswiPutri_baik TEXT,
  PosSatpam_baik TEXT, Kantin_baik TEXT, RuangKelas_ringan TEXT, RuangKepalaMadrasah_ringan TEXT,
  RuangGuru_ringan TEXT, RuangTataUsaha_ringan TEXT, LaboratoriumFisika_ringan TEXT,
  LaboratoriumKimia_ringan TEXT, LaboratoriumBiologi_ringan TEXT, LaboratoriumKomputer_ringan TEXT,
  LaboratoriumBahasa_ringan TEXT, RuangPerpustakaan_ringan TEXT,
  RuangUsahaKesehatanSekolah_ringan TEXT, RuangKeterampilan_ringan TEXT, RuangKesenian_ringan TEXT,
  RuangToiletGuru_ringan TEXT, RuangToiletSiswa_ringan TEXT, RuangBimbinganKonselingBK_ringan TEXT,
  GedungSerbaGunaAula_ringan TEXT, RuangOSIS_ringan TEXT, RuangPramuka_ringan TEXT,
  MasjidMusholla_ringan TEXT, GedungRuangOlahraga_ringan TEXT, RumahDinasGuru_ringan TEXT,
  KamarAsramaSiswaPutra_ringan TEXT, KamarAsramaSiswiPutri_ringan TEXT, PosSatpam_ringan TEXT,
  Kantin_ringan TEXT, RuangKelas_berat TEXT, RuangKepalaMadrasah_berat TEXT, RuangGuru_berat TEXT,
  RuangTataUsaha_berat TEXT, LaboratoriumFisika_berat TEXT, LaboratoriumKimia_berat TEXT,
  LaboratoriumBiologi_berat TEXT, LaboratoriumKomputer_berat TEXT, LaboratoriumBahasa_berat TEXT,
  RuangPerpustakaan_berat TEXT, RuangUsahaKesehatanSekolah_berat TEXT, RuangKeterampilan_berat TEXT,
  RuangKesenian_berat TEXT, RuangToiletGuru_berat TEXT, RuangToiletSiswa_berat TEXT,
  RuangBimbinganKonselingBK_berat TEXT, GedungSerbaGunaAula_berat TEXT, RuangOSIS_berat TEXT,
  RuangPramuka_berat TEXT, MasjidMusholla_berat TEXT, GedungRuangOlahraga_berat TEXT,
  RumahDinasGuru_berat TEXT, KamarAsramaSiswaPutra_berat TEXT, KamarAsramaSiswiPutri_berat TEXT,
  PosSatpam_berat TEXT, Kantin_berat TEXT, Laptop TEXT, KomputerPersonalComputer TEXT, Printer TEXT,
  Televisi TEXT, MesinFotocopy TEXT, MesinFax TEXT, MesinScanner TEXT, LCDProyektor TEXT,
  LayarScreen TEXT, MejaPegawaiPendidikTendik TEXT, KursiPegawaiPendidikTendik TEXT,
  LemariArsip TEXT, KotakObatP3K TEXT, Brankas TEXT, PengerasSuara TEXT,
  WashtafelTempatCuciTangan TEXT, KendaraanOperasionalMotor TEXT, KendaraanOperasionalMobil TEXT,
  MobilAmbulance TEXT, Laptop_r TEXT, KomputerPersonalComputer_r TEXT, Printer_r TEXT,
  Televisi_r TEXT, MesinFotocopy_r TEXT, MesinFax_r TEXT, MesinScanner_r TEXT, LCDProyektor_r TEXT,
  LayarScreen_r TEXT, MejaPegawaiPendidikTendik_r TEXT, KursiPegawaiPendidikTendik_r TEXT,
  LemariArsip_r TEXT, KotakObatP3K_r TEXT, Brankas_r TEXT, PengerasSuara_r TEXT,
  WashtafelTempatCuciTangan_r TEXT, KendaraanOperasionalMotor_r TEXT,
  KendaraanOperasionalMobil_r TEXT, MobilAmbulance_r TEXT, SumberListrik TEXT, SumberAirBersih TEXT,
  JaringanInternet TEXT, rekap_tahun TEXT, rekap_semester TEXT, luas TEXT, luas_bangunan TEXT,
  kond_ruang_kelas_baik TEXT, kond_ruang_kelas_rusak TEXT, kond_ruang_kelas_rsk_berat TEXT,
  kond_ruang_kepala_baik TEXT, kond_ruang_kepala_rusak TEXT, kond_ruang_kepala_rusak_berat TEXT,
  kond_ruang_guru_baik TEXT, kond_ruang_guru_rusak TEXT, kond_ruang_guru_rusak_berat TEXT,
  kond_ruang_tu_baik TEXT, kond_ruang_tu_rusak TEXT, kond_ruang_tu_rusak_berat TEXT,
  kond_ruang_fisika_baik TEXT, kond_ruang_fisika_rusak TEXT, kond_ruang_fisika_rusak_berat TEXT,
  kond_ruang_kimia_baik TEXT, kond_ruang_kimia_rusak TEXT, kond_ruang_kimia_rusak_berat TEXT,
  kond_ruang_biologi_baik TEXT, kond_ruang_biologi_rusak TEXT, kond_ruang_biologi_rusak_berat TEXT,
  kond_ruang_labkom_baik TEXT, kond_ruang_labkom_rusak TEXT, kond_ruang_labkom_rusak_berat TEXT,
  kond_ruang_bahasa_baik TEXT, kond_ruang_bahasa_rusak TEXT, kond_ruang_bahasa_rusak_berat TEXT,
  kond_ruang_perpus_baik TEXT, kond_ruang_perpus_rusak TEXT, kond_ruang_perpus_rusak_berat TEXT,
  kond_ruang_uks_baik TEXT, kond_ruang_uks_rusak TEXT, kond_ruang_uks_rusak_berat TEXT,
  kond_ruang_kete_baik TEXT, kond_ruang_kete_rusak TEXT, kond_ruang_kete_rusak_berat TEXT,
  kond_ruang_kesenian_baik TEXT, kond_ruang_kesenian_rusak TEXT,
  kond_ruang_kesenian_rusak_berat TEXT, kond_wc_guru_baik TEXT, kond_wc_guru_rusak TEXT,
  kond_wc_guru_rusak_berat TEXT, kond_wc_siswa_baik TEXT, kond_wc_siswa_rusak TEXT,
  kond_wc_siswa_rusak_berat TEXT, penerangan_pln_baik TEXT
);
CREATE TABLE ma_umum (
  nss_baru TEXT, npsn TEXT, status TEXT, waktu_belajar TEXT, nama_ma TEXT, npwp TEXT, telepon TEXT,
  kode_satker TEXT, no_dipa TEXT, tempat_dipa TEXT, website TEXT, email TEXT, alamat TEXT,
  propinsi TEXT, kabupaten TEXT, kecamatan TEXT, kelurahan TEXT, kodepos TEXT, lat TEXT, lng TEXT,
  tahun_berdiri TEXT, no_sk TEXT, tgl_sk TEXT, no_sk_lembaga TEXT, tanggal_sk TEXT,
  status_akreditasi TEXT, kkm_status TEXT, kkm_anak_jumlah TEXT, kkm_madrasah_induk TEXT,
  komite TEXT, madrasah_penyelenggara TEXT, madrasah_organisasi TEXT, madrasah_organisasi_nama TEXT,
  madrasah_pontren TEXT, madrasah_pontren_nama TEXT, kepala_nama TEXT, kepala_jnskelamin TEXT,
  kepala_status TEXT, kepala_pendidikan TEXT, kepala_telp TEXT, berdiri_sk TEXT, berdiri_tgl TEXT,
  field3 TEXT, field1 TEXT, bos_bendahara TEXT, bos_rekening TEXT, bos_info TEXT, bos_bank TEXT,
  bos_bank_lain TEXT, bos_rekening_milik TEXT, jarak_prov TEXT, jarak_kab TEXT, jarak_mts TEXT,
  jarak_smp TEXT, jarak_ma TEXT, jarak_sma TEXT, jarak_ptai TEXT, jarak_ptu TEXT, geografis TEXT,
  jipa BOOLEAN DEFAULT 0, jips BOOLEAN DEFAULT 0, jbahasa BOOLEAN DEFAULT 0,
  jagama BOOLEAN DEFAULT 0, kategorimadrasah TEXT, madrasah_pontren_nspp TEXT, asrama_siswa TEXT,
  kkm_induk_nsm TEXT, kepala_setifikasi TEXT, kepala_nip TEXT, tanggal_sk_akhir TEXT, n_iso TEXT,
  n_akreditasi_nilai TEXT, n_tampung_asrama TEXT, n_is_bos TEXT, n_kepala_dpn TEXT,
  n_kepala_blk TEXT, nss_lama TEXT, kategori_wilayah TEXT, n_fax TEXT, no_sk_akreditasi TEXT,
  tgl_akreditasi TEXT, kkm_induk TEXT, lok_jarak_prop TEXT, lok_jarak_kab TEXT, lok_jarak_mts TEXT,
  lok_jarak_smp TEXT, lok_jarak_ma TEXT, lok_jarak_sma TEXT, lok_jarak_ptai TEXT,
  lok_jarak_ptu TEXT
);
CREATE TABLE r_template (
  mapel_thn TEXT, mapel_nilai_kkm TEXT, mapel_id TEXT, mapel_template TEXT
);
CREATE TABLE r_tr_template (
  recid TEXT, nsm TEXT, siswa_guid TEXT, mapel_id TEXT, mapel_template TEXT, mapel_thn TEXT,
  mapel_semester TEXT, mapel_nilai_pengetahuan TEXT, mapel_nilai_keterampilan TEXT,
  mapel_nilai_sikap TEXT
);
CREATE TABLE raport (
  temp_id TEXT, npsn TEXT, nama_sekolah TEXT, kurikulum TEXT, tingkat TEXT, jurusan TEXT,
  rombel TEXT, semester TEXT, tahun TEXT, norut TEXT, nisn TEXT, nama_siswa TEXT, mp1_kkm TEXT,
  mp1_pa TEXT, mp1_pp TEXT, mp1_ka TEXT, mp1_kp TEXT, mp1_s TEXT, mp2_kkm TEXT, mp2_pa TEXT,
  mp2_pp TEXT, mp2_ka TEXT, mp2_kp TEXT, mp2_s TEXT, mp3_kkm TEXT, mp3_pa TEXT, mp3_pp TEXT,
  mp3_ka TEXT, mp3_kp TEXT, mp3_s TEXT, mp4_kkm TEXT, mp4_pa TEXT, mp4_pp TEXT, mp4_ka TEXT,
  mp4_kp TEXT, mp4_s TEXT, mp5_kkm TEXT, mp5_pa TEXT, mp5_pp TEXT, mp5_ka TEXT, mp5_kp TEXT,
  mp5_s TEXT, mp6_kkm TEXT, mp6_pa TEXT, mp6_pp TEXT, mp6_ka TEXT, mp6_kp TEXT, mp6_s TEXT,
  mp7_kkm TEXT, mp7_pa TEXT, mp7_pp TEXT, mp7_ka TEXT, mp7_kp TEXT, mp7_s TEXT, mp8_kkm TEXT,
  mp8_pa TEXT, mp8_pp TEXT, mp8_ka TEXT, mp8_kp TEXT, mp8_s TEXT, mp9_kkm TEXT, mp9_pa TEXT,
  mp9_pp TEXT, mp9_ka TEXT, mp9_kp TEXT, mp9_s TEXT, mp10_kkm TEXT, mp10_pa TEXT, mp10_pp TEXT,
  mp10_ka TEXT, mp10_kp TEXT, mp10_s TEXT, mp11_kkm TEXT, mp11_pa TEXT, mp11_pp TEXT, mp11_ka TEXT,
  mp11_kp TEXT, mp11_s TEXT, mp12_kkm TEXT, mp12_pa TEXT, mp12_pp TEXT, mp12_ka TEXT, mp12_kp TEXT,
  mp12_s TEXT, mp13_kkm TEXT, mp13_pa TEXT, mp13_pp TEXT, mp13_ka TEXT, mp13_kp TEXT, mp13_s TEXT,
  mp14_kkm TEXT, mp14_pa TEXT, mp14_pp TEXT, mp14_ka TEXT, mp14_kp TEXT, mp14_s TEXT, mu1_kkm TEXT,
  mu1_pa TEXT, mu1_pp TEXT, mu1_ka TEXT, mu1_kp TEXT, mu1_s TEXT, mu2_kkm TEXT, mu2_pa TEXT,
  mu2_pp TEXT, mu2_ka TEXT, mu2_kp TEXT, mu2_s TEXT, mu3_kkm TEXT, mu3_pa TEXT, mu3_pp TEXT,
  mu3_ka TEXT, mu3_kp TEXT, mu3_s TEXT, mu4_kkm TEXT, mu4_pa TEXT, mu4_pp TEXT, mu4_ka TEXT,
  mu4_kp TEXT, mu4_s TEXT, ek1_k TEXT, ek1_n TEXT, ek2_k TEXT, ek2_n TEXT, ek3_k TEXT, ek3_n TEXT,
  ek4_k TEXT, ek4_n TEXT, ab_s TEXT, ab_i TEXT, ab_a TEXT, statussiswa TEXT, createdate TEXT,
  createby TEXT, nss TEXT
);
CREATE TABLE raport_guru (
  temp_id TEXT, npsn TEXT, nama_sekolah TEXT, kurikulum TEXT, tingkat TEXT, jurusan TEXT,
  rombel TEXT, semester TEXT, tahun TEXT, norut TEXT, mapel_id TEXT, mapel_nama TEXT, nip TEXT,
  nama TEXT, createdate TEXT, createby TEXT, nss TEXT
);
CREATE TABLE raport_ktsp (
  temp_id TEXT, npsn TEXT, nama_sekolah TEXT, kurikulum TEXT, tingkat TEXT, jurusan TEXT,
  rombel TEXT, semester TEXT, tahun TEXT, norut TEXT, nisn TEXT, nama_siswa TEXT, mp1_kkm TEXT,
  mp1_pa TEXT, mp1_pp TEXT, mp2_kkm TEXT, mp2_pa TEXT, mp2_pp TEXT, mp3_kkm TEXT, mp3_pa TEXT,
  mp3_pp TEXT, mp4_kkm TEXT, mp4_pa TEXT, mp4_pp TEXT, mp5_kkm TEXT, mp5_pa TEXT, mp5_pp TEXT,
  mp6_kkm TEXT, mp6_pa TEXT, mp6_pp TEXT, mp7_kkm TEXT, mp7_pa TEXT, mp7_pp TEXT, mp8_kkm TEXT,
  mp8_pa TEXT, mp8_pp TEXT, mp9_kkm TEXT, mp9_pa TEXT, mp9_pp TEXT, mp10_kkm TEXT, mp10_pa TEXT,
  mp10_pp TEXT, mp11_kkm TEXT, mp11_pa TEXT, mp11_pp TEXT, mp12_kkm TEXT, mp12_pa TEXT,
  mp12_pp TEXT, mp13_kkm TEXT, mp13_pa TEXT, mp13_pp TEXT, mpil1_kkm TEXT, mpil1_pa TEXT,
  mpil1_pp TEXT, mpil2_kkm TEXT, mpil2_pa TEXT, mpil2_pp TEXT, mul1_kkm TEXT, mul1_pa TEXT,
  mul1_pp TEXT, mul2_kkm TEXT, mul2_pa TEXT, mul2_pp TEXT, ek1_k TEXT, ek1_n TEXT, ek1_d TEXT,
  ek2_k TEXT, ek2_n TEXT, ek2_d TEXT, ek3_k TEXT, ek3_n TEXT, ek3_d TEXT, ab_s TEXT, ab_i TEXT,
  ab_a TEXT, statussiswa TEXT, createdate TEXT, createby TEXT, nss TEXT
);
CREATE TABLE rekap_guru_ma (
  recid INTEGER PRIMARY KEY AUTOINCREMENT, nomorrecord TEXT, nss TEXT, npsn TEXT, lembaga_nama TEXT,
  lembaga_status TEXT, lembaga_alamat TEXT, lembaga_prov TEXT, lembaga_kab TEXT, lembaga_kec TEXT,
  lembaga_kel TEXT, lembaga_kdpos TEXT, nip TEXT, nuptk TEXT, nmpeg TEXT, noktp TEXT, lolhr TEXT,
  tglhr TEXT, kdseks TEXT, ibu_kandung TEXT, pendidikan TEXT, pendidikan_jur TEXT, statusguru TEXT,
  inpassing_status TEXT, inspassing_tmt TEXT, statusgolongan TEXT, cpns_tmt TEXT, tgupd TEXT,
  statustmt TEXT, statusinstansi TEXT, status_penugasan TEXT, gaji_pokok TEXT,
  statustugaspersonal TEXT, satminkal_jns TEXT, satminkal_npsn TEXT, tugasutama TEXT,
  status_keaktifan TEXT, pendidikmapelutama TEXT, pendidikjammapelutama TEXT,
  tugaskependidikan TEXT, satminkal_jenis TEXT, satminkal_jam TEXT, satminkal_lain_jenis TEXT,
  satminkal_lain_nsm TEXT, satminkal_lain_mapel TEXT, satminkal_lain_jam TEXT,
  sertifikasipeserta TEXT, sertifikasistatus TEXT, sertifikasilulustahun TEXT,
  sertifikasimapel TEXT, sertifikasinrg TEXT, sertifikasinrg_nomor TEXT, sertifikasinrg_tahun TEXT,
  tpg_status TEXT, tpg_mulai TEXT, tpg_nilai TEXT, tfg_status TEXT, tfg_mulai TEXT, tfg_nilai TEXT,
  penghargaan_status TEXT, penghargaan_bidang TEXT, penghargaan_tingkat TEXT,
  penghargaan_tahun TEXT, kepribadian_status TEXT, kepribadian_tahun TEXT, managerial_status TEXT,
  managerial_tahun TEXT, kewirausahaan_status TEXT, kewirausahaan_tahun TEXT, supervisi_status TEXT,
  supervisi_tahun TEXT, sosial_status TEXT, sosial_tahun TEXT, personal_alamat TEXT,
  personal_provinsi TEXT, personal_kabupaten TEXT, personal_kecamatan TEXT, personal_kelurahan TEXT,
  personal_kd_pos TEXT, personal_jarak TEXT, personal_transportasi TEXT, personal_hp TEXT,
  rumah_status TEXT, agama TEXT, s1_prodi TEXT, s1_gelar TEXT, s1_thn TEXT, s2_prodi TEXT,
  s2_gelar TEXT, s2_thn TEXT, s3_prodi TEXT, s3_gelar TEXT, s3_thn TEXT, non_pns_sk TEXT,
  non_pns_tgl TEXT, inpassing_no TEXT, inpassing_tgl TEXT, sertifikat_no_peserta TEXT,
  sertifikat_jalur TEXT, sertifikat_lulus TEXT, sertifikat_no TEXT, sertifikat_tanggal TEXT,
  lptk_kode TEXT, lptk_nama TEXT, statusdatatahun TEXT, statusdatasemester TEXT, createdate TEXT,
  createby TEXT, ceksum TEXT
);
CREATE TABLE rekap_personel_ma_tahunan (
  rekaptptk_nss TEXT, rekaptptk_tahun TEXT, rekaptptk_semester TEXT, rekaptp_lk TEXT,
  rekaptp_pr TEXT, rekaptk_lk TEXT, rekaptk_pr TEXT
);
CREATE TABLE rekap_siswa_ma (
  recid INTEGER PRIMARY KEY AUTOINCREMENT, siswa_id_emis TEXT, nss TEXT, npsn TEXT,
  lembaga_nama TEXT, lembaga_status TEXT, lembaga_alamat TEXT, lembaga_prov TEXT, lembaga_kab TEXT,
  lembaga_kec TEXT, lembaga_kel TEXT, lembaga_kdpos TEXT, nis_lokal TEXT, nis_nasional TEXT,
  nik TEXT, nama_lengkap TEXT, lahir_tempat TEXT, lahir_tanggal TEXT, jenis_kelamin TEXT,
  status_aktif_tingkat TEXT, status_aktif_jurusan TEXT, kelas_paralel TEXT, no_absen TEXT,
  rangking TEXT, status_aktif TEXT, sekolah_asal TEXT, hobi TEXT, citacita TEXT,
  saudara_jumlah TEXT, asal_jenis TEXT, asal_status TEXT, asal_kabupaten TEXT, asal_skhun TEXT,
  alamat TEXT, propinsi TEXT, kabupaten TEXT, kecamatan TEXT, kelurahan TEXT, kdpos TEXT,
  jarak_rumah TEXT, transportasi TEXT, tuna_rungu TEXT, tuna_netra TEXT, tuna_daksa TEXT,
  tuna_grahita TEXT, tuna_laras TEXT, lamban_belajar TEXT, sulit_belajar TEXT,
  gangguan_komunikasi TEXT, bakat_luar_biasa TEXT, no_kk TEXT, ayah_nama TEXT, ayah_nik TEXT,
  ayah_pendidikan TEXT, ayah_pekerjaan TEXT, ibu_nama TEXT, ibu_nik TEXT, ibu_pendidikan TEXT,
  ibu_pekerjaan TEXT, penghasilan_ortu TEXT, no_kps TEXT, no_kph TEXT, no_kip TEXT, bsm TEXT,
  bsm_alasan TEXT, bsm_periode TEXT, prestasi_bidang TEXT, prestasi_tingkat TEXT,
  prestasi_peringkat TEXT, prestasi_tahun TEXT, beasiswa_status TEXT, beasiswa_sumber TEXT,
  beasiswa_jenis TEXT, beasiswa_waktu TEXT, beasiswa_besar TEXT, agama TEXT, walikelas TEXT,
  sebelum_npsn TEXT, sebelum_npsp TEXT, sebelum_seri TEXT, sebelum_nilai TEXT, sebelum_lulus TEXT,
  wali_nama TEXT, wali_tahun TEXT, wali_nik TEXT, wali_pendidikan TEXT, wali_pekerjaan TEXT,
  wali_penghasilan TEXT, tinggal_status TEXT, bhs_pilih TEXT, statusdata_tahun TEXT,
  statusdata_semester TEXT, createdate TEXT, createby TEXT, agama_id TEXT, kebutuhan_khusus_id TEXT,
  kurikulum_id TEXT, kurikulum TEXT, status_aktif_jurusan_id TEXT, jurusan_desc TEXT,
  jurusan_id TEXT, bahasa_asing_diambil_str TEXT, nama_rombel_custom TEXT, myfield1 TEXT,
  bsm_no TEXT
);
CREATE TABLE rekap_siswa_ma_lulus (
  nsm TEXT, npsn TEXT, lembaga_nama TEXT, lembaga_status TEXT, lembaga_alamat TEXT,
  lembaga_prov TEXT, lembaga_kab TEXT, lembaga_kec TEXT, lembaga_kel TEXT, lembaga_kdpos TEXT,
  nis_lokal TEXT, nis_nasional TEXT, nama_lengkap TEXT, lahir_tempat TEXT, lahir_tanggal TEXT,
  jenis_kelamin TEXT, jurusan TEXT, un_nilai TEXT, un_ratarata TEXT, pendidikan_lama TEXT,
  pendidikan_lanjut TEXT, pt_kode TEXT, pt_nama TEXT, pt_nama_lain TEXT, nik TEXT, agama TEXT,
  tgl_masuk TEXT, un_nomor TEXT, un_kategori TEXT, un_blanko TEXT, un_noseri TEXT, un_lulus TEXT,
  nilai_quran TEXT, nilai_akidah TEXT, nilai_fiqih TEXT, nilai_ski TEXT, nilai_bhs TEXT,
  nilai_kalam TEXT, statusdata_tahun TEXT, statusdata_semester TEXT, createdate TEXT, createby TEXT
);
CREATE TABLE rekap_siswa_ma_tahunan (
  rekap_nss TEXT, rekap_tahun TEXT, rekap_semester TEXT, rekap_siswasaatini_lk TEXT,
  rekap_siswasaatini_pr TEXT, rekap_siswathnlalu_lk TEXT, rekap_siswathnlalu_pr TEXT,
  rekap_rombel_10 TEXT, rekap_rombel_11 TEXT, rekap_rombel_12ipa TEXT, rekap_rombel_12ips TEXT,
  rekap_rombel_12bahasa TEXT, rekap_rombel_12agama TEXT, rekap_thnlaludo_10_lk TEXT,
  rekap_thnlaludo_10_pr TEXT, rekap_thnlaludo_11_lk TEXT, rekap_thnlaludo_11_pr TEXT,
  rekap_thnlaludo_12ipa_lk TEXT, rekap_thnlaludo_12ipa_pr TEXT, rekap_thnlaludo_12ips_lk TEXT,
  rekap_thnlaludo_12ips_pr TEXT, rekap_thnlaludo_12bhs_lk TEXT, rekap_thnlaludo_12bhs_pr TEXT,
  rekap_thnlaludo_12agama_lk TEXT, rekap_thnlaludo_12agama_pr TEXT, rekap_thnlaluulang_10_lk TEXT,
  rekap_thnlaluulang_10_pr TEXT, rekap_thnlaluulang_11_lk TEXT, rekap_thnlaluulang_11_pr TEXT,
  rekap_thnlaluulang_12ipa_lk TEXT, rekap_thnlaluulang_12ipa_pr TEXT,
  rekap_thnlaluulang_12ips_lk TEXT, rekap_thnlaluulang_12ips_pr TEXT,
  rekap_thnlaluulang_12bhs_lk TEXT, rekap_thnlaluulang_12bhs_pr TEXT,
  rekap_thnlaluulang_12agama_lk TEXT, rekap_thnlaluulang_12agama_pr TEXT,
  rekap_siswasaatini_11_lk TEXT, rekap_siswasaatini_11_pr TEXT, rekap_siswasaatini_12_lk TEXT,
  rekap_siswasaatini_12_pr TEXT, pendaftar_mts_lk TEXT, pendaftar_mts_pr TEXT,
  pendaftar_smp_lk TEXT, pendaftar_smp_pr TEXT, pendaftar_pontren_lk TEXT,
  pendaftar_pontren_pr TEXT, pendaftar_ln_lk TEXT, pendaftar_ln_pr TEXT, pendaftar_paket_lk TEXT,
  pendaftar_paket_pr TEXT, terima_mts_lk TEXT, terima_mts_pr TEXT, terima_smp_lk TEXT,
  terima_smp_pr TEXT, terima_pontren_lk TEXT, terima_pontren_pr TEXT, terima_ln_lk TEXT,
  terima_ln_pr TEXT, terima_paket_lk TEXT, terima_paket_pr TEXT, rekap_siswathnlalu_11_lk TEXT,
  rekap_siswathnlalu_11_pr TEXT, rekap_siswathnlalu_12_lk TEXT, rekap_siswathnlalu_12_pr TEXT,
  rekap_rombel_tahunlalu_10 TEXT, rekap_rombel_tahunlalu_11 TEXT, rekap_rombel_tahunlalu_12 TEXT,
  lulusan_lk TEXT, lulusan_pr TEXT, siswabaru_lk TEXT, siswabaru_pr TEXT, rekap_pindahm_10_lk TEXT,
  rekap_pindahm_10_pr TEXT, rekap_pindahm_11_lk TEXT, rekap_pindahm_11_pr TEXT,
  rekap_pindahm_12_lk TEXT, rekap_pindahm_12_pr TEXT, rekap_pindahk_10_lk TEXT,
  rekap_pindahk_10_pr TEXT, rekap_pindahk_11_lk TEXT, rekap_pindahk_11_pr TEXT,
  rekap_pindahk_12_lk TEXT, rekap_pindahk_12_pr TEXT, rekap_thnlaludom_10_lk TEXT,
  rekap_thnlaludom_10_pr TEXT, rekap_thnlaludom_11_lk TEXT, rekap_thnlaludom_11_pr TEXT,
  rekap_thnlaludom_12_lk TEXT, rekap_thnlaludom_12_pr TEXT, thnlalu_awal_10_lk TEXT,
  thnlalu_awal_10_pr TEXT, thnlalu_awal_11_lk TEXT, thnlalu_awal_11_pr TEXT,
  thnlalu_awal_12_lk TEXT, thnlalu_awal_12_pr TEXT, thnlalu_pindahm_10_lk TEXT,
  thnlalu_pindahm_10_pr TEXT, thnlalu_pindahm_11_lk TEXT, thnlalu_pindahm_11_pr TEXT,
  thnlalu_pindahm_12_lk TEXT, thnlalu_pindahm_12_pr TEXT, thnlalu_pindahk_10_lk TEXT,
  thnlalu_pindahk_10_pr TEXT, thnlalu_pindahk_11_lk TEXT, thnlalu_pindahk_11_pr TEXT,
  thnlalu_pindahk_12_lk TEXT, thnlalu_pindahk_12_pr TEXT, thnlalu_dom_10_lk TEXT,
  thnlalu_dom_10_pr TEXT, thnlalu_dom_11_lk TEXT, thnlalu_dom_11_pr TEXT, thnlalu_dom_12_lk TEXT,
  thnlalu_dom_12_pr TEXT, thnlalu_dok_10_lk TEXT, thnlalu_dok_10_pr TEXT, thnlalu_dok_11_lk TEXT,
  thnlalu_dok_11_pr TEXT, thnlalu_dok_12_lk TEXT, thnlalu_dok_12_pr TEXT, thnlalu_naik_10_lk TEXT,
  thnlalu_naik_10_pr TEXT, thnlalu_naik_11_lk TEXT, thnlalu_naik_11_pr TEXT,
  thnlalu_lulus_12_lk TEXT, thnlalu_lulus_12_pr TEXT, thnlalu_rombel_10 TEXT,
  thnlalu_rombel_11 TEXT, thnlalu_rombel_12 TEXT, pendaftar_terbuka_lk TEXT,
  pendaftar_terbuka_pr TEXT, pendaftar_lb_lk TEXT, pendaftar_lb_pr TEXT, pendaftar_mu_lk TEXT,
  pendaftar_mu_pr TEXT, pendaftar_lain_lk TEXT, pendaftar_lain_pr TEXT, terima_terbuka_lk TEXT,
  terima_terbuka_pr TEXT, terima_lb_lk TEXT, terima_lb_pr TEXT, terima_mu_lk TEXT,
  terima_mu_pr TEXT, terima_lain_lk TEXT, terima_lain_pr TEXT, thn_lalu_kls10_lk TEXT,
  thn_lalu_kls10_pr TEXT, thn_lalu_kls11_lk TEXT, thn_lalu_kls11_pr TEXT, thn_lalu_kls12_lk TEXT,
  thn_lalu_kls12_pr TEXT, ppdb_daya TEXT, ppdb_daftar TEXT, ppdb_terima TEXT, ppdb_nilai_t TEXT,
  ppdb_nilai_r TEXT
);
CREATE TABLE mst_agama (
  agama_kd TEXT COLLATE NOCASE
);
CREATE TABLE mst_alasan (
  alasan_kd TEXT COLLATE NOCASE
);
CREATE TABLE mst_asal_sekolah (
  asal_kd TEXT COLLATE NOCASE, asal_desc TEXT COLLATE NOCASE
);
CREATE TABLE mst_bahasa (
  bhs_kd TEXT COLLATE NOCASE
);
CREATE TABLE mst_bidangprestasi (
  bidang_kd TEXT COLLATE NOCASE
);
CREATE TABLE mst_daftarbank (
  bankid TEXT COLLATE NOCASE, bankdesc TEXT COLLATE NOCASE
);
CREATE TABLE mst_dipa (
  kddipa TEXT COLLATE NOCASE, tempatdipa TEXT COLLATE NOCASE
);
CREATE TABLE mst_jarak (
  jarak_kd TEXT COLLATE NOCASE
);
CREATE TABLE mst_jawaban (
  jawab_kd TEXT COLLATE NOCASE
);
CREATE TABLE mst_jenis_sekolah (
  jenis_sekolah_kd TEXT COLLATE NOCASE
);
CREATE TABLE mst_jeniskelamin (
  jnskelamin_kd TEXT COLLATE NOCASE
);
CREATE TABLE mst_jurusan (
  jurusan_kd TEXT COLLATE NOCASE, jurusan_desc TEXT COLLATE NOCASE
);
CREATE TABLE mst_jurusan_lulus (
  jurusan_kd TEXT COLLATE NOCASE
);
CREATE TABLE mst_kabupaten (
  cdist TEXT COLLATE NOCASE, kabupaten TEXT COLLATE NOCASE, propinsi TEXT COLLATE NOCASE
);
CREATE TABLE mst_kecamatan (
  ckec TEXT COLLATE NOCASE, kecamatan TEXT COLLATE NOCASE, propinsi TEXT COLLATE NOCASE,
  kabupaten TEXT COLLATE NOCASE, cdist TEXT COLLATE NOCASE
);
CREATE TABLE mst_kelas (
  kelas_kd TEXT COLLATE NOCASE, kelas_desc TEXT COLLATE NOCASE
);
CREATE TABLE mst_lulustujuan (
  lulustujuan_kd TEXT COLLATE NOCASE
);
CREATE TABLE mst_madrasah (
  madrasah_kd TEXT COLLATE NOCASE
);
CREATE TABLE mst_organisasi (
  orgid TEXT COLLATE NOCASE, orgdesc TEXT COLLATE NOCASE
);
CREATE TABLE mst_pekerjaan (
  pekerjaan_kd TEXT COLLATE NOCASE
);
CREATE TABLE mst_pendidikan (
  pendidikan_kd TEXT COLLATE NOCASE
);
CREATE TABLE mst_penghasilan (
  penghasilan_kd TEXT COLLATE NOCASE
);
CREATE TABLE mst_propinsi (
  cprov TEXT COLLATE NOCASE, propinsi TEXT COLLATE NOCASE
);
CREATE TABLE mst_provinsi (
  propinsi TEXT COLLATE NOCASE, kabupaten TEXT COLLATE NOCASE, kecamatan TEXT COLLATE NOCASE
);
CREATE TABLE mst_pt (
  pt_kd TEXT COLLATE NOCASE, pt_desc TEXT COLLATE NOCASE
);
CREATE TABLE mst_r_ekskul (
  ekskul_kode TEXT, ekskul_desc TEXT, nss TEXT
);
CREATE TABLE mst_r_kelompok (
  kelompok_kode TEXT, kelompok_desc TEXT
);
CREATE TABLE mst_r_matapelajaran (
  matapelajaran_kd TEXT, matapelajaran_desc TEXT, kelompok_kode TEXT, kelompok_level TEXT, nss TEXT,
  kelompok_induk TEXT
);
CREATE TABLE mst_r_matapelajaran_ktsp (
  matapelajaran_kd TEXT, matapelajaran_desc TEXT, kelompok_kode TEXT, kelompok_level TEXT, nss TEXT,
  kelompok_induk TEXT
);
CREATE TABLE mst_r_template (
  kelompok_kode TEXT, kelompok_desc TEXT, kelompok_kurikulum TEXT, mapel_thn TEXT,
  mapel_semester TEXT, mapel_jurusan TEXT, mapel_kelas TEXT, mapel_rombel TEXT, mapela01 TEXT,
  mapela02 TEXT, mapela03 TEXT, mapela04 TEXT, mapela05 TEXT, mapela06 TEXT, mapela07 TEXT,
  mapela08 TEXT, mapela09 TEXT, mapela10 TEXT, mapela011 TEXT, mapela012 TEXT, mapela013 TEXT,
  mapela014 TEXT, mapelb01 TEXT, mapelb02 TEXT, mapelb03 TEXT, mapelb04 TEXT, mapelb05 TEXT,
  mapelb06 TEXT, mapela015 TEXT, mapelb07 TEXT, mapelb08 TEXT
);
CREATE TABLE mst_status (
  status_kd TEXT COLLATE NOCASE, status_desc TEXT COLLATE NOCASE
);
CREATE TABLE mst_sumberbeasiswa (
  sumberbea_kd TEXT COLLATE NOCASE
);
CREATE TABLE mst_tempat_tinggal_siswa (
  stat_kd TEXT COLLATE NOCASE
);
CREATE TABLE mst_transportasi (
  transportasi_kd TEXT COLLATE NOCASE
);
CREATE TABLE mst_waktu_belajar (
  waktu_belajar TEXT COLLATE NOCASE, waktu_belajardesc TEXT COLLATE NOCASE
);

-- Lookup rows: codes that the imports and pick lists accept.
INSERT INTO mst_propinsi (cprov, propinsi) VALUES
  ('31', 'DKI JAKARTA'), ('32', 'JAWA BARAT'), ('33', 'JAWA TENGAH');
INSERT INTO mst_kabupaten (cdist, kabupaten, propinsi) VALUES
  ('3171', 'KOTA JAKARTA PUSAT', 'DKI JAKARTA'), ('3172', 'KOTA JAKARTA UTARA', 'DKI JAKARTA'),
  ('3201', 'KAB. BOGOR', 'JAWA BARAT'), ('3273', 'KOTA BANDUNG', 'JAWA BARAT'),
  ('3374', 'KOTA SEMARANG', 'JAWA TENGAH');
INSERT INTO mst_kecamatan (ckec, kecamatan, propinsi, kabupaten, cdist) VALUES
  ('317101', 'GAMBIR', 'DKI JAKARTA', 'KOTA JAKARTA PUSAT', '3171'),
  ('317102', 'SAWAH BESAR', 'DKI JAKARTA', 'KOTA JAKARTA PUSAT', '3171'),
  ('317201', 'KOJA', 'DKI JAKARTA', 'KOTA JAKARTA UTARA', '3172'),
  ('320101', 'CIBINONG', 'JAWA BARAT', 'KAB. BOGOR', '3201'),
  ('327301', 'SUKASARI', 'JAWA BARAT', 'KOTA BANDUNG', '3273'),
  ('337401', 'SEMARANG TENGAH', 'JAWA TENGAH', 'KOTA SEMARANG', '3374');
INSERT INTO mst_provinsi (propinsi, kabupaten, kecamatan) VALUES
  ('DKI JAKARTA', 'KOTA JAKARTA PUSAT', 'GAMBIR'), ('DKI JAKARTA', 'KOTA JAKARTA PUSAT', 'SAWAH BESAR'),
  ('DKI JAKARTA', 'KOTA JAKARTA UTARA', 'KOJA'), ('JAWA BARAT', 'KAB. BOGOR', 'CIBINONG'),
  ('JAWA BARAT', 'KOTA BANDUNG', 'SUKASARI'), ('JAWA TENGAH', 'KOTA SEMARANG', 'SEMARANG TENGAH');
INSERT INTO mst_dipa (kddipa, tempatdipa) VALUES
  ('1', 'Kanwil Kementerian Agama Provinsi'), ('2', 'Kantor Kementerian Agama Kabupaten/Kota');
INSERT INTO mst_waktu_belajar (waktu_belajar, waktu_belajardesc) VALUES
  ('1', 'Pagi'), ('2', 'Siang'), ('3', 'Sore');
INSERT INTO mst_organisasi (orgid, orgdesc) VALUES
  ('1', 'Nahdlatul Ulama'), ('2', 'Muhammadiyah'), ('3', 'Persis'), ('9', 'Lainnya');
INSERT INTO mst_daftarbank (bankid, bankdesc) VALUES
  ('1', 'BRI'), ('2', 'BNI'), ('3', 'Bank Mandiri'), ('4', 'BSI'), ('9', 'Lainnya');
INSERT INTO mst_kelas (kelas_kd, kelas_desc) VALUES ('10', '10'), ('11', '11'), ('12', '12');
INSERT INTO mst_jurusan (jurusan_kd, jurusan_desc) VALUES
  ('0', 'Umum'), ('1', 'IPA'), ('2', 'IPS'), ('3', 'Bahasa'), ('4', 'Keagamaan');
INSERT INTO mst_status (status_kd, status_desc) VALUES
  ('1', 'Siswa Baru'), ('2', 'Naik Kelas'), ('3', 'Pindahan'), ('4', 'Tinggal Kelas'),
  ('5', 'Kembali Aktif');
INSERT INTO mst_asal_sekolah (asal_kd, asal_desc) VALUES
  ('1', 'MTs'), ('2', 'SMP'), ('3', 'Pondok Pesantren'), ('4', 'Paket B'), ('5', 'Luar Negeri'),
  ('6', 'SMP Terbuka'), ('7', 'SMPLB'), ('8', 'Lainnya');
INSERT INTO mst_madrasah (madrasah_kd) VALUES ('1'), ('2');
INSERT INTO mst_jeniskelamin (jnskelamin_kd) VALUES ('L'), ('P');
INSERT INTO mst_jenis_sekolah (jenis_sekolah_kd) VALUES ('1'), ('2'), ('3'), ('4');
INSERT INTO mst_jarak (jarak_kd) VALUES ('1'), ('2'), ('3'), ('4');
INSERT INTO mst_transportasi (transportasi_kd) VALUES ('1'), ('2'), ('3'), ('4'), ('5');
INSERT INTO mst_jawaban (jawab_kd) VALUES ('0'), ('1');
INSERT INTO mst_pendidikan (pendidikan_kd) VALUES ('0'), ('1'), ('2'), ('3'), ('4'), ('5'), ('6');
INSERT INTO mst_pekerjaan (pekerjaan_kd) VALUES ('0'), ('1'), ('2'), ('3'), ('4'), ('5');
INSERT INTO mst_penghasilan (penghasilan_kd) VALUES ('0'), ('1'), ('2'), ('3'), ('4');
INSERT INTO mst_alasan (alasan_kd) VALUES ('1'), ('2'), ('3');
INSERT INTO mst_bidangprestasi (bidang_kd) VALUES ('1'), ('2'), ('3');
INSERT INTO mst_sumberbeasiswa (sumberbea_kd) VALUES ('1'), ('2'), ('3');
INSERT INTO mst_agama (agama_kd) VALUES ('1'), ('2'), ('3'), ('4'), ('5'), ('6');
INSERT INTO mst_tempat_tinggal_siswa (stat_kd) VALUES ('1'), ('2'), ('3'), ('4');
INSERT INTO mst_bahasa (bhs_kd) VALUES ('1'), ('2'), ('3');
INSERT INTO mst_jurusan_lulus (jurusan_kd) VALUES ('1'), ('2'), ('3'), ('4');
INSERT INTO mst_lulustujuan (lulustujuan_kd) VALUES ('1'), ('2'), ('3'), ('4'), ('5'), ('6');
INSERT INTO mst_pt (pt_kd, pt_desc) VALUES
  ('001', 'UIN Syarif Hidayatullah Jakarta'), ('002', 'Universitas Indonesia'),
  ('003', 'Institut Teknologi Bandung');
INSERT INTO mst_r_kelompok (kelompok_kode, kelompok_desc) VALUES
  ('A', 'Kelompok A (Umum)'), ('B', 'Kelompok B (Umum)'), ('C', 'Kelompok C (Peminatan)');
-- Subjects with kelompok_level '1' are the fixed ones: the settings forms tick them and
-- refuse to delete them; subjects added there get level ''.
INSERT INTO mst_r_matapelajaran (matapelajaran_kd, matapelajaran_desc, kelompok_kode, kelompok_level, nss, kelompok_induk) VALUES
  ('A01', 'Al-Qur''an Hadis', 'A', '1', '', ''), ('A02', 'Akidah Akhlak', 'A', '1', '', ''),
  ('A03', 'Fikih', 'A', '1', '', ''), ('A04', 'Bahasa Indonesia', 'A', '1', '', ''),
  ('A05', 'Matematika', 'A', '1', '', ''), ('B01', 'Seni Budaya', 'B', '1', '', ''),
  ('B02', 'Pendidikan Jasmani, Olahraga dan Kesehatan', 'B', '1', '', ''),
  ('C01', 'Biologi', 'C', '1', '', 'IPA'), ('C02', 'Ekonomi', 'C', '1', '', 'IPS');
INSERT INTO mst_r_matapelajaran_ktsp (matapelajaran_kd, matapelajaran_desc, kelompok_kode, kelompok_level, nss, kelompok_induk) VALUES
  ('A01', 'Pendidikan Agama', 'A', '1', '', ''), ('A02', 'Bahasa Indonesia', 'A', '1', '', ''),
  ('A03', 'Matematika', 'A', '1', '', ''), ('B01', 'Bahasa Arab', 'B', '1', '', ''),
  ('B02', 'Keterampilan', 'B', '1', '', '');
