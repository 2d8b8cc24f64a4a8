-- exam_form: columns of Models/ExamFormModel.vb
CREATE TABLE IF NOT EXISTS exam_form (
    ef_auto INT AUTO_INCREMENT PRIMARY KEY,
    ef_name VARCHAR(100) DEFAULT '',
    ef_infantname VARCHAR(100) DEFAULT '',
    ef_jumin VARCHAR(200) DEFAULT '',
    ef_general TINYINT(1) NOT NULL DEFAULT 0,
    ef_cancer TINYINT(1) NOT NULL DEFAULT 0,
    ef_infant TINYINT(1) NOT NULL DEFAULT 0,
    ef_num1 TINYINT(1) NOT NULL DEFAULT 0,
    ef_num2 TINYINT(1) NOT NULL DEFAULT 0,
    ef_num3 TINYINT(1) NOT NULL DEFAULT 0,
    ef_symd VARCHAR(8) DEFAULT '',
    ef_eymd VARCHAR(8) DEFAULT '',
    ef_relationship VARCHAR(100) DEFAULT '',
    ef_yoyangkiho VARCHAR(100) DEFAULT '',
    ef_nameSign MEDIUMBLOB,
    ef_proxySign MEDIUMBLOB,
    ef_inuser VARCHAR(100) DEFAULT '',
    ef_indate DATETIME DEFAULT NULL,
    ef_upuser VARCHAR(100) DEFAULT '',
    ef_update DATETIME DEFAULT NULL
) DEFAULT CHARSET=utf8mb4;
