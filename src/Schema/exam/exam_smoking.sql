-- exam_smoking: columns of Models/ExamSmokingModel.vb
CREATE TABLE IF NOT EXISTS exam_smoking (
    sk_auto INT AUTO_INCREMENT PRIMARY KEY,
    sk_eiauto INT DEFAULT 0,
    sk_1 VARCHAR(100) DEFAULT '',
    sk_2 VARCHAR(100) DEFAULT '',
    sk_3 VARCHAR(100) DEFAULT '',
    sk_4 VARCHAR(100) DEFAULT '',
    sk_5 VARCHAR(100) DEFAULT '',
    sk_6 VARCHAR(100) DEFAULT '',
    sk_7 VARCHAR(100) DEFAULT '',
    sk_8 VARCHAR(100) DEFAULT '',
    sk_score VARCHAR(100) DEFAULT '0',
    sk_evaluation VARCHAR(100) DEFAULT '',
    sk_nicdep VARCHAR(100) DEFAULT '',
    sk_presc VARCHAR(100) DEFAULT '',
    sk_inuser VARCHAR(100) DEFAULT '',
    sk_indate DATETIME DEFAULT NULL,
    sk_upuser VARCHAR(100) DEFAULT '',
    sk_update DATETIME DEFAULT NULL
) DEFAULT CHARSET=utf8mb4;
