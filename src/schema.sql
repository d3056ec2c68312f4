-- The hospital's tables that GallevelDp reads, in their plainest form. jiwondp is not here:
-- the program creates it itself (JiwondpCreate).
CREATE TABLE computer (
    computer_name VARCHAR(40) NOT NULL PRIMARY KEY
);

CREATE TABLE kt (
    kt_code VARCHAR(10) NOT NULL PRIMARY KEY,
    kt_myung VARCHAR(40) NOT NULL DEFAULT '',
    kt_kita VARCHAR(40) NOT NULL DEFAULT ''
);

CREATE TABLE gd03 (
    gd_ymd VARCHAR(8) NOT NULL,
    gd_dc VARCHAR(1) NOT NULL DEFAULT '0',
    gd_chk VARCHAR(1) NOT NULL DEFAULT '0',
    gd_time VARCHAR(6) NOT NULL DEFAULT '',
    gd_suname VARCHAR(40) NOT NULL DEFAULT ''
);

CREATE TABLE endo (
    endo_auto INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
    endo_check VARCHAR(1) NOT NULL DEFAULT '0',
    endo_gubun VARCHAR(10) NOT NULL DEFAULT '',
    endo_ykymd VARCHAR(8) NOT NULL,
    endo_suname VARCHAR(40) NOT NULL DEFAULT ''
);

CREATE TABLE gd05 (
    gd_ymd VARCHAR(8) NOT NULL,
    gd_sebugubun VARCHAR(2) NOT NULL DEFAULT '',
    gd_dc VARCHAR(1) NOT NULL DEFAULT '0',
    gd_chk VARCHAR(1) NOT NULL DEFAULT '0',
    gd_weibgu VARCHAR(1) NOT NULL DEFAULT '',
    gd_gubun VARCHAR(2) NOT NULL DEFAULT '',
    gd_chart VARCHAR(20) NOT NULL DEFAULT '',
    gd_time VARCHAR(6) NOT NULL DEFAULT '',
    gd_suname VARCHAR(40) NOT NULL DEFAULT ''
);

CREATE TABLE operation (
    op_dc VARCHAR(1) NOT NULL DEFAULT '0',
    op_y_symd VARCHAR(8) NOT NULL DEFAULT '',
    op_symd VARCHAR(8) NOT NULL DEFAULT '',
    op_h_symd VARCHAR(8) NOT NULL DEFAULT '',
    op_gubun VARCHAR(1) NOT NULL DEFAULT '1',
    op_y_stime VARCHAR(4) NOT NULL DEFAULT '',
    op_stime VARCHAR(4) NOT NULL DEFAULT '',
    op_h_stime VARCHAR(4) NOT NULL DEFAULT '',
    op_etime VARCHAR(4) NOT NULL DEFAULT '',
    op_h_etime VARCHAR(4) NOT NULL DEFAULT '',
    op_doctorname VARCHAR(40) NOT NULL DEFAULT '',
    op_suname VARCHAR(40) NOT NULL DEFAULT '',
    op_sex VARCHAR(1) NOT NULL DEFAULT '',
    op_age VARCHAR(3) NOT NULL DEFAULT ''
);
