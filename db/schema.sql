-- Evnovel database schema, seed rows and stored procedures (MariaDB / MySQL).
-- Loaded into the chosen database:  mysql -h127.0.0.1 -P3307 -uroot DBNAME < db/schema.sql
-- Re-runnable: every table and procedure is dropped first, so loading it again resets the data.
-- Tables and columns follow shared/schema-notes.txt. No foreign keys: the program deletes and
-- renames rows in its own order.
-- No user variables and no question marks here: the tests load this file with MySqlScript.

DROP TABLE IF EXISTS ak_akun, ak_bukujurnal, ak_periode, ak_labadtl, temp_buku_besar,
  temp_buku_besar_final2, customer, customer_diskon, supplier, masterbrg, masterbrg_pricelist,
  order_customer, order_customer_dtl, order_sup, order_sup_dtl, faktur_jual, faktur_jual_dtl,
  history_terima, history_bayar, history_impor, history_impor_dtl, order_customer_impor,
  order_customer_dtl_impor, operator, company, backup, kk;

-- ---------------------------------------------------------------------------------------------
-- Accounting
-- ---------------------------------------------------------------------------------------------
CREATE TABLE ak_akun (
  no_akun   VARCHAR(20)  NOT NULL PRIMARY KEY,
  akun      VARCHAR(100) DEFAULT '',
  kategori  VARCHAR(50)  DEFAULT '',
  pos       CHAR(1)      DEFAULT 'D',
  laporan   VARCHAR(20)  DEFAULT 'NERACA',
  jenisakun CHAR(1)      DEFAULT 'D',
  `default` TINYINT(1)   NOT NULL DEFAULT 0,
  KEY ix_akun (akun)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

-- tanggal is a DATE, not a DATETIME: the reports filter with tanggal <= or BETWEEN plain dates
-- (NeracaFrm, lapkeuangan, UpdateLaba), which would drop lines with a time of day on the last day.
CREATE TABLE ak_bukujurnal (
  id          INT          NOT NULL AUTO_INCREMENT PRIMARY KEY,
  no          INT          NOT NULL DEFAULT 0,
  tanggal     DATE         NULL,
  noreferensi VARCHAR(30)  DEFAULT '',
  keterangan  VARCHAR(255) DEFAULT '',
  no_akun     VARCHAR(20)  DEFAULT '',
  debit       DECIMAL(18,2) DEFAULT 0,
  kredit      DECIMAL(18,2) DEFAULT 0,
  periode     INT          DEFAULT 0,
  cors        VARCHAR(20)  NOT NULL DEFAULT '',
  KEY ix_no (no),
  KEY ix_ref (noreferensi, no_akun),
  KEY ix_akun_tgl (no_akun, tanggal),
  KEY ix_tgl (tanggal)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE ak_periode (
  periode   INT        NOT NULL PRIMARY KEY,
  awal      DATE       NULL,
  akhir     DATE       NULL,
  openclose TINYINT(1) NOT NULL DEFAULT 0
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE ak_labadtl (
  idlaba  VARCHAR(30)   NOT NULL PRIMARY KEY,
  no_akun VARCHAR(20)   NOT NULL DEFAULT '',
  periode INT           NOT NULL DEFAULT 0,
  laba    DECIMAL(18,2) DEFAULT 0,
  UNIQUE KEY uk_periode_akun (periode, no_akun)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

-- Work tables of the balance sheet (see the procedures at the end).
CREATE TABLE temp_buku_besar (
  id          INT          NOT NULL AUTO_INCREMENT PRIMARY KEY,
  no          INT          DEFAULT 0,
  tanggal     DATE         NULL,
  noreferensi VARCHAR(30)  DEFAULT '',
  keterangan  VARCHAR(255) DEFAULT '',
  no_akun     VARCHAR(20)  DEFAULT '',
  debit       DECIMAL(18,2) DEFAULT 0,
  kredit      DECIMAL(18,2) DEFAULT 0,
  periode     INT          DEFAULT 0,
  cors        VARCHAR(20)  NOT NULL DEFAULT '',
  KEY ix_akun (no_akun)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE temp_buku_besar_final2 (
  id      INT           NOT NULL AUTO_INCREMENT PRIMARY KEY,
  no_akun VARCHAR(20)   DEFAULT '',
  debit   DECIMAL(18,2) DEFAULT 0,
  kredit  DECIMAL(18,2) DEFAULT 0,
  KEY ix_akun (no_akun)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

-- ---------------------------------------------------------------------------------------------
-- Master data
-- ---------------------------------------------------------------------------------------------
CREATE TABLE customer (
  idcustomer VARCHAR(8)   NOT NULL PRIMARY KEY,
  namatoko   VARCHAR(100) NOT NULL DEFAULT '',
  contact    VARCHAR(100) NOT NULL DEFAULT '',
  alamat     VARCHAR(255) NOT NULL DEFAULT '',
  telp       VARCHAR(50)  NOT NULL DEFAULT '',
  rekbank    VARCHAR(50)  NOT NULL DEFAULT '',
  bank       VARCHAR(50)  NOT NULL DEFAULT '',
  anbank     VARCHAR(100) NOT NULL DEFAULT '',
  jatuhtempo INT          NOT NULL DEFAULT 0,
  KEY ix_namatoko (namatoko)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

-- One discount column per supplier id (SP000001, SP000002, ...); a new supplier needs its own.
CREATE TABLE customer_diskon (
  idcustomer VARCHAR(8)    NOT NULL,
  kodebrg    VARCHAR(30)   NOT NULL,
  diskon     VARCHAR(50)   DEFAULT '',
  SP000001   VARCHAR(50)   DEFAULT '',
  SP000002   VARCHAR(50)   DEFAULT '',
  harga      DECIMAL(18,2) DEFAULT 0,
  PRIMARY KEY (idcustomer, kodebrg),
  KEY ix_kodebrg (kodebrg)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE supplier (
  idsupplier         VARCHAR(8)   NOT NULL PRIMARY KEY,
  supplier           VARCHAR(100) NOT NULL DEFAULT '',
  contact            VARCHAR(100) NOT NULL DEFAULT '',
  alamat             VARCHAR(255) NOT NULL DEFAULT '',
  telp               VARCHAR(50)  NOT NULL DEFAULT '',
  rekbank            VARCHAR(50)  NOT NULL DEFAULT '',
  bank               VARCHAR(50)  NOT NULL DEFAULT '',
  anbank             VARCHAR(100) NOT NULL DEFAULT '',
  no_akun_pendapatan VARCHAR(20)  NOT NULL DEFAULT '',
  no_akun_persediaan VARCHAR(20)  NOT NULL DEFAULT '',
  no_akun_hpp        VARCHAR(20)  NOT NULL DEFAULT '',
  jatuhtempo         INT          NOT NULL DEFAULT 0,
  KEY ix_supplier (supplier)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE masterbrg (
  kodebrg         VARCHAR(30)   NOT NULL PRIMARY KEY,
  namabrg         VARCHAR(150)  DEFAULT '',
  satuan          VARCHAR(20)   DEFAULT '',
  isikemasan      DECIMAL(10,2) DEFAULT 0,
  diskon          VARCHAR(50)   DEFAULT '',
  harga_beli      DECIMAL(18,2) DEFAULT 0,
  idsupplier      VARCHAR(8)    DEFAULT '',
  diskon_customer VARCHAR(50)   DEFAULT '',
  akun_HPP        VARCHAR(20)   DEFAULT '',
  akun_penjualan  VARCHAR(20)   DEFAULT '',
  akun_persediaan VARCHAR(20)   DEFAULT '',
  KEY ix_idsupplier (idsupplier)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE masterbrg_pricelist (
  kodebrg   VARCHAR(30)   NOT NULL,
  tahun     VARCHAR(10)   NOT NULL,
  hargajual DECIMAL(18,2) DEFAULT 0,
  PRIMARY KEY (kodebrg, tahun)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

-- ---------------------------------------------------------------------------------------------
-- Orders and sales
-- ---------------------------------------------------------------------------------------------
CREATE TABLE order_customer (
  no_order       VARCHAR(20)   NOT NULL PRIMARY KEY,
  tgl_order      DATE          NULL,
  idsupplier     VARCHAR(8)    DEFAULT '',
  supplier       VARCHAR(100)  DEFAULT '',
  idcustomer     VARCHAR(8)    DEFAULT '',
  namatoko       VARCHAR(100)  DEFAULT '',
  contact        VARCHAR(100)  DEFAULT '',
  alamat         VARCHAR(255)  DEFAULT '',
  telp           VARCHAR(50)   DEFAULT '',
  total_order    DECIMAL(18,2) DEFAULT 0,
  tgl_jatuhtempo DATE          NULL,
  status_order   VARCHAR(30)   DEFAULT '',
  term           INT           DEFAULT 0,
  pricelist      VARCHAR(10)   DEFAULT '',
  KEY ix_idcustomer (idcustomer),
  KEY ix_tgl (tgl_order)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE order_customer_dtl (
  id              INT           NOT NULL AUTO_INCREMENT PRIMARY KEY,
  no_order        VARCHAR(20)   NOT NULL DEFAULT '',
  kodebrg         VARCHAR(30)   NOT NULL DEFAULT '',
  namabrg         VARCHAR(150)  DEFAULT '',
  qtyorder        DECIMAL(18,3) DEFAULT 0,
  qtysisa         DECIMAL(18,3) NOT NULL DEFAULT 0,
  qtykirim        DECIMAL(18,3) NOT NULL DEFAULT 0,
  isiperdos       DECIMAL(10,2) DEFAULT 0,
  harga           DECIMAL(18,2) DEFAULT 0,
  diskon_customer VARCHAR(50)   DEFAULT '',
  harga_stdiskon  DECIMAL(18,2) DEFAULT 0,
  diskonrp        DECIMAL(18,2) DEFAULT 0,
  subtotal        DECIMAL(18,2) DEFAULT 0,
  satuan          VARCHAR(20)   DEFAULT 'Dos',
  bruto           DECIMAL(18,2) DEFAULT 0,
  pricelist       VARCHAR(10)   DEFAULT '',
  KEY ix_order_brg (no_order, kodebrg)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE order_sup (
  no_ordersup  VARCHAR(20)   NOT NULL PRIMARY KEY,
  no_order     VARCHAR(20)   NULL,
  idsupplier   VARCHAR(8)    DEFAULT '',
  idcustomer   VARCHAR(8)    DEFAULT '',
  supplier     VARCHAR(100)  DEFAULT '',
  tgl          DATE          NULL,
  status_order VARCHAR(30)   DEFAULT '',
  total        DECIMAL(18,2) DEFAULT 0,
  UNIQUE KEY uk_no_order (no_order)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE order_sup_dtl (
  id               INT           NOT NULL AUTO_INCREMENT PRIMARY KEY,
  no_ordersup      VARCHAR(20)   NOT NULL DEFAULT '',
  kodebrg          VARCHAR(30)   NOT NULL DEFAULT '',
  namabrg          VARCHAR(150)  DEFAULT '',
  qtyorder         DECIMAL(18,3) DEFAULT 0,
  qtykirim         DECIMAL(18,3) NOT NULL DEFAULT 0,
  qtysisa          DECIMAL(18,3) NOT NULL DEFAULT 0,
  jumlah           DECIMAL(18,3) DEFAULT 0,
  harga            DECIMAL(18,2) DEFAULT 0,
  isi_dos          DECIMAL(10,2) DEFAULT 0,
  diskon           VARCHAR(50)   DEFAULT '',
  harga_stlhdiskon DECIMAL(18,2) DEFAULT 0,
  diskonrp         DECIMAL(18,2) DEFAULT 0,
  pricelist        VARCHAR(10)   DEFAULT '',
  KEY ix_ordersup_brg (no_ordersup, kodebrg)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE faktur_jual (
  no_faktur      VARCHAR(20)   NOT NULL PRIMARY KEY,
  no_suratjalan  VARCHAR(30)   NULL,
  no_order       VARCHAR(20)   DEFAULT '',
  tgl_order      DATE          NULL,
  idcustomer     VARCHAR(8)    DEFAULT '',
  namatoko       VARCHAR(100)  DEFAULT '',
  contact        VARCHAR(100)  DEFAULT '',
  alamat         VARCHAR(255)  DEFAULT '',
  telp           VARCHAR(50)   DEFAULT '',
  total_order    DECIMAL(18,2) DEFAULT 0,
  tgl_jatuhtempo DATE          NULL,
  term           INT           DEFAULT 0,
  idsupplier     VARCHAR(8)    DEFAULT '',
  supplier       VARCHAR(100)  DEFAULT '',
  total_beli     DECIMAL(18,2) DEFAULT 0,
  transfer       DECIMAL(18,2) NOT NULL DEFAULT 0,
  lunas_beli     TINYINT(1)    NOT NULL DEFAULT 0,
  UNIQUE KEY uk_suratjalan (no_suratjalan),
  KEY ix_no_order (no_order),
  KEY ix_idcustomer (idcustomer)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE faktur_jual_dtl (
  id              INT           NOT NULL AUTO_INCREMENT PRIMARY KEY,
  no_faktur       VARCHAR(20)   NOT NULL DEFAULT '',
  kodebrg         VARCHAR(30)   NOT NULL DEFAULT '',
  namabrg         VARCHAR(150)  DEFAULT '',
  qtyorder        DECIMAL(18,3) DEFAULT 0,
  qtyterima       DECIMAL(18,3) DEFAULT 0,
  harga           DECIMAL(18,2) DEFAULT 0,
  diskon_customer VARCHAR(50)   DEFAULT '',
  harga_stdiskon  DECIMAL(18,2) DEFAULT 0,
  diskonrp        VARCHAR(50)   DEFAULT '',
  subtotal        DECIMAL(18,2) DEFAULT 0,
  satuan          VARCHAR(20)   DEFAULT '',
  isiperdos       DECIMAL(10,2) DEFAULT 0,
  subtotalsup     DECIMAL(18,2) DEFAULT 0,
  dno_order       VARCHAR(20)   DEFAULT '',
  KEY ix_faktur_brg (no_faktur, kodebrg)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

-- Receivables per invoice (customer side); history_bayar below has the same columns and holds
-- payables per delivery note, with the supplier id and name in idcustomer and namatoko.
-- lunas is a plain TINYINT: HistoryBayarFrm reads it back and compares it with 1, and the
-- connector would read a TINYINT(1) as a Boolean (True is not 1 in VB).
CREATE TABLE history_terima (
  id            INT           NOT NULL AUTO_INCREMENT PRIMARY KEY,
  idxhistory    VARCHAR(20)   DEFAULT '0',
  nofaktur      VARCHAR(30)   DEFAULT '',
  tanggalinput  DATE          NULL,
  terimatagihan DECIMAL(18,2) DEFAULT 0,
  selisih       DECIMAL(18,2) DEFAULT 0,
  lunas         TINYINT       DEFAULT 0,
  idcustomer    VARCHAR(8)    DEFAULT '',
  namatoko      VARCHAR(100)  DEFAULT '',
  nojurnal      INT           DEFAULT 0,
  sisa          DECIMAL(18,2) DEFAULT 0,
  jatuhtempo    DATE          NULL,
  tanggalfaktur DATE          NULL,
  totalorder    DECIMAL(18,2) DEFAULT 0,
  akunbank      VARCHAR(20)   DEFAULT '',
  bank          VARCHAR(100)  DEFAULT '',
  KEY ix_nofaktur (nofaktur),
  KEY ix_idx (idxhistory),
  KEY ix_idcustomer (idcustomer)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE history_bayar LIKE history_terima;

-- ---------------------------------------------------------------------------------------------
-- Order import
-- ---------------------------------------------------------------------------------------------
CREATE TABLE history_impor (
  id        INT          NOT NULL AUTO_INCREMENT PRIMARY KEY,
  tanggal   DATETIME     NULL,
  nama_file VARCHAR(255) DEFAULT ''
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE history_impor_dtl (
  id        INT          NOT NULL AUTO_INCREMENT PRIMARY KEY,
  noOrder   VARCHAR(20)  DEFAULT '',
  pelanggan VARCHAR(100) DEFAULT '',
  parent_id INT          DEFAULT 0,
  KEY ix_parent (parent_id)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE order_customer_impor (
  no_order       VARCHAR(10)   NOT NULL PRIMARY KEY,
  tgl_order      DATE          NULL,
  idsupplier     VARCHAR(8)    DEFAULT '',
  idcustomer     VARCHAR(8)    DEFAULT '',
  namatoko       VARCHAR(100)  DEFAULT '',
  contact        VARCHAR(100)  DEFAULT '',
  alamat         VARCHAR(255)  DEFAULT '',
  telp           VARCHAR(50)   DEFAULT '',
  total_order    DECIMAL(18,2) DEFAULT 0,
  tgl_jatuhtempo DATE          NULL,
  status_order   VARCHAR(30)   DEFAULT '',
  term           INT           DEFAULT 0,
  pricelist      VARCHAR(10)   DEFAULT ''
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE order_customer_dtl_impor (
  id        INT           NOT NULL AUTO_INCREMENT PRIMARY KEY,
  no_order  VARCHAR(10)   NOT NULL DEFAULT '',
  kodebrg   VARCHAR(30)   DEFAULT '',
  qtyorder  DECIMAL(18,3) DEFAULT 0,
  pricelist VARCHAR(10)   DEFAULT '',
  KEY ix_no_order (no_order)
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

-- ---------------------------------------------------------------------------------------------
-- System
-- ---------------------------------------------------------------------------------------------
-- sandi holds the MD5 hex of the password; the program checks sandi = md5(typed password).
CREATE TABLE operator (
  userid VARCHAR(50) NOT NULL PRIMARY KEY,
  sandi  CHAR(32)    NOT NULL DEFAULT ''
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

CREATE TABLE company (
  id     INT          NOT NULL PRIMARY KEY,
  nama   VARCHAR(100) DEFAULT '',
  alamat VARCHAR(255) DEFAULT '',
  telp   VARCHAR(50)  DEFAULT ''
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

-- One row: the folder that backups are written to (its UPDATE has no WHERE).
CREATE TABLE backup (
  id     INT          NOT NULL DEFAULT 1 PRIMARY KEY,
  folder VARCHAR(255) DEFAULT ''
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

-- Only ever emptied by the program (MDI reset); its columns are not known from the code.
CREATE TABLE kk (
  id         INT           NOT NULL AUTO_INCREMENT PRIMARY KEY,
  tanggal    DATE          NULL,
  keterangan VARCHAR(255)  DEFAULT '',
  debit      DECIMAL(18,2) DEFAULT 0,
  kredit     DECIMAL(18,2) DEFAULT 0
) ENGINE=InnoDB DEFAULT CHARSET=utf8mb4;

-- ---------------------------------------------------------------------------------------------
-- Seed rows
-- ---------------------------------------------------------------------------------------------
-- Operator login: user Admin, password admin (stored as MD5 of admin).
INSERT INTO operator (userid, sandi) VALUES ('Admin', MD5('admin'));

INSERT INTO company (id, nama, alamat, telp)
SELECT 1, CASE DATABASE() WHEN 'obdarel_cv' THEN 'CV Obdarel'
                          WHEN 'muda_abadi_sentosa' THEN 'Muda Abadi Sentosa'
                          WHEN 'damai_abadi_sentosa' THEN 'Damai Abadi Sentosa'
                          ELSE 'Perusahaan' END, '', '';

INSERT INTO backup (id, folder) VALUES (1, '/tmp');

-- The open period is the month in which this file is loaded (periode yyyymm, first to last day).
INSERT INTO ak_periode (periode, awal, akhir, openclose)
SELECT CAST(DATE_FORMAT(CURDATE(), '%Y%m') AS UNSIGNED),
       CURDATE() - INTERVAL (DAY(CURDATE()) - 1) DAY, LAST_DAY(CURDATE()), 1;

-- Chart of accounts: pos H = header, D = detail. Rows of one kategori share laporan and
-- jenisakun, since DetailAkunFrm copies them from the first row of the chosen kategori.
-- 1-40-000 is also the base that SupplierFrm counts up from (1-40-001, 4-10-001, 5-10-001).
INSERT INTO ak_akun (no_akun, akun, kategori, pos, laporan, jenisakun, `default`) VALUES
('1-00-000', 'AKTIVA',                   'AKTIVA LANCAR', 'H', 'NERACA', 'D', 0),
('1-10-000', 'KAS DAN BANK',             'AKTIVA LANCAR', 'H', 'NERACA', 'D', 0),
('1-10-001', 'Kas',                      'AKTIVA LANCAR', 'D', 'NERACA', 'D', 1),
('1-11-001', 'Bank',                     'AKTIVA LANCAR', 'D', 'NERACA', 'D', 0),
('1-20-000', 'PIUTANG USAHA',            'AKTIVA LANCAR', 'H', 'NERACA', 'D', 0),
('1-20-001', 'Piutang Usaha',            'AKTIVA LANCAR', 'D', 'NERACA', 'D', 1),
('1-30-000', 'PIUTANG DAGANG',           'AKTIVA LANCAR', 'H', 'NERACA', 'D', 0),
('1-30-001', 'Piutang Dagang',           'AKTIVA LANCAR', 'D', 'NERACA', 'D', 1),
('1-40-000', 'PERSEDIAAN',               'AKTIVA LANCAR', 'H', 'NERACA', 'D', 0),
('1-50-000', 'AKTIVA TETAP',             'AKTIVA TETAP',  'H', 'NERACA', 'D', 0),
('2-00-000', 'KEWAJIBAN',                'KEWAJIBAN',     'H', 'NERACA', 'K', 0),
('2-10-000', 'HUTANG USAHA',             'KEWAJIBAN',     'H', 'NERACA', 'K', 0),
('2-10-001', 'Hutang Dagang',            'KEWAJIBAN',     'D', 'NERACA', 'K', 1),
('3-00-000', 'MODAL',                    'MODAL',         'H', 'NERACA', 'K', 0),
('3-10-001', 'Modal Disetor',            'MODAL',         'D', 'NERACA', 'K', 0),
('3-10-002', 'Laba Ditahan',             'MODAL',         'D', 'NERACA', 'K', 1),
('3-10-003', 'Laba Tahun Berjalan',      'MODAL',         'D', 'NERACA', 'K', 1),
('4-00-000', 'PENDAPATAN',               'PENDAPATAN',    'H', 'LABARUGI', 'K', 0),
('5-00-000', 'HARGA POKOK PENJUALAN',    'HPP',           'H', 'LABARUGI', 'D', 0),
('6-00-000', 'BIAYA',                    'BIAYA',         'H', 'LABARUGI', 'D', 0),
('6-10-001', 'Biaya Operasional',        'BIAYA',         'D', 'LABARUGI', 'D', 0),
('7-00-000', 'PENDAPATAN/BIAYA LAIN-LAIN', 'PENDAPATAN/BIAYA LAIN-LAIN', 'H', 'LABARUGI', 'K', 0),
('7-10-002', 'Selisih Pembayaran',       'PENDAPATAN/BIAYA LAIN-LAIN', 'D', 'LABARUGI', 'K', 1);

-- Earnings rows of the open period: NeracaFrm only UPDATEs them (idlaba = account & periode).
INSERT INTO ak_labadtl (idlaba, no_akun, periode, laba)
SELECT CONCAT(a.no_akun, p.periode), a.no_akun, p.periode, 0
FROM ak_periode p JOIN ak_akun a ON a.no_akun IN ('3-10-002', '3-10-003')
WHERE p.openclose = 1;

-- ---------------------------------------------------------------------------------------------
-- Stored procedures
-- ---------------------------------------------------------------------------------------------
DROP PROCEDURE IF EXISTS BarangPL;
DROP PROCEDURE IF EXISTS BarangPL_copy;
DROP PROCEDURE IF EXISTS posting_buku_besar;
DROP PROCEDURE IF EXISTS posting_saldo_awal;
DROP PROCEDURE IF EXISTS LapBukuBesarFinal;

DELIMITER //

-- Items with their price-list data. Column order is what SupplierFrm relies on: 0 kodebrg,
-- 4 diskon (edited in the grid and written back by kodebrg). hargajual is the price of the
-- latest price-list year (pricelist).
CREATE PROCEDURE BarangPL()
BEGIN
  SELECT m.kodebrg, m.namabrg, m.satuan, m.isikemasan, m.diskon AS Diskon, m.harga_beli,
         (SELECT MAX(p.tahun) FROM masterbrg_pricelist p WHERE p.kodebrg = m.kodebrg) AS pricelist,
         (SELECT p.hargajual FROM masterbrg_pricelist p WHERE p.kodebrg = m.kodebrg
           ORDER BY p.tahun DESC LIMIT 1) AS hargajual,
         m.idsupplier
  FROM masterbrg m
  ORDER BY m.kodebrg;
END //

-- The same for the items of one supplier (para1 = idsupplier; the program binds it by name).
CREATE PROCEDURE BarangPL_copy(IN para1 VARCHAR(8))
BEGIN
  SELECT m.kodebrg, m.namabrg, m.satuan, m.isikemasan, m.diskon AS Diskon, m.harga_beli,
         (SELECT MAX(p.tahun) FROM masterbrg_pricelist p WHERE p.kodebrg = m.kodebrg) AS pricelist,
         (SELECT p.hargajual FROM masterbrg_pricelist p WHERE p.kodebrg = m.kodebrg
           ORDER BY p.tahun DESC LIMIT 1) AS hargajual,
         m.idsupplier
  FROM masterbrg m
  WHERE m.idsupplier = para1
  ORDER BY m.kodebrg;
END //

-- Balance sheet (NeracaFrm), in four steps on one pair of work tables:
--  1. posting_buku_besar(periode, tglawal, tglakhir) empties temp_buku_besar_final2 and fills
--     temp_buku_besar with the journal lines that make up each balance at the end of tglakhir:
--     for balance-sheet accounts (AKTIVA LANCAR, AKTIVA TETAP, KEWAJIBAN, MODAL) every line up
--     to tglakhir, since their balances carry over; for the other accounts the lines from
--     tglawal to tglakhir. Opening-balance lines (cors SALDOAWAL) are left to step 2. Lines are
--     chosen by date, not by the periode column (imported lines carry periode 0), so p_periode
--     is accepted only to keep the call as the program makes it.
--  2. RunSaldoAwal(tglawal, tglakhir) in the program adds the opening balances by calling
--     posting_saldo_awal(tglawal, tglakhir): the SALDOAWAL lines dated up to tglakhir.
--  3. LapBukuBesarFinal(norek), once per detail account, writes the row of that account to
--     temp_buku_besar_final2: its summed debit and kredit in temp_buku_besar.
--  4. NeracaFrm reads temp_buku_besar_final2: assets debit - kredit, liabilities and equity
--     kredit - debit, each equal to the account balance the journal gives at tglakhir.
-- Dates are whole days: tanggal < tglakhir + 1 day also covers values with a time of day.
CREATE PROCEDURE posting_buku_besar(IN p_periode VARCHAR(10), IN p_tglawal DATE, IN p_tglakhir DATE)
BEGIN
  DELETE FROM temp_buku_besar_final2;
  DELETE FROM temp_buku_besar;
  INSERT INTO temp_buku_besar (no, tanggal, noreferensi, keterangan, no_akun, debit, kredit, periode, cors)
  SELECT j.no, j.tanggal, j.noreferensi, j.keterangan, j.no_akun,
         COALESCE(j.debit, 0), COALESCE(j.kredit, 0), j.periode, j.cors
  FROM ak_bukujurnal j
  LEFT JOIN ak_akun a ON a.no_akun = j.no_akun
  WHERE j.cors <> 'SALDOAWAL'
    AND j.tanggal < p_tglakhir + INTERVAL 1 DAY
    AND (a.kategori IN ('AKTIVA LANCAR', 'AKTIVA TETAP', 'KEWAJIBAN', 'MODAL')
         OR j.tanggal >= p_tglawal);
END //

-- Opening balances for step 2; safe to call more than once.
CREATE PROCEDURE posting_saldo_awal(IN p_tglawal DATE, IN p_tglakhir DATE)
BEGIN
  DELETE FROM temp_buku_besar WHERE cors = 'SALDOAWAL';
  INSERT INTO temp_buku_besar (no, tanggal, noreferensi, keterangan, no_akun, debit, kredit, periode, cors)
  SELECT j.no, j.tanggal, j.noreferensi, j.keterangan, j.no_akun,
         COALESCE(j.debit, 0), COALESCE(j.kredit, 0), j.periode, j.cors
  FROM ak_bukujurnal j
  WHERE j.cors = 'SALDOAWAL'
    AND j.tanggal < p_tglakhir + INTERVAL 1 DAY;
END //

-- One row per account (replacing an earlier one), zero when it has no lines.
CREATE PROCEDURE LapBukuBesarFinal(IN p_norek VARCHAR(20))
BEGIN
  DELETE FROM temp_buku_besar_final2 WHERE no_akun = p_norek;
  INSERT INTO temp_buku_besar_final2 (no_akun, debit, kredit)
  SELECT p_norek, COALESCE(SUM(t.debit), 0), COALESCE(SUM(t.kredit), 0)
  FROM temp_buku_besar t
  WHERE t.no_akun = p_norek;
END //

DELIMITER ;
