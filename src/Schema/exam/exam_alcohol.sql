-- exam_alcohol: columns of Models/ExamAlcoholModel.vb
CREATE TABLE IF NOT EXISTS exam_alcohol (
    ac_auto INT AUTO_INCREMENT PRIMARY KEY,
    ac_eiauto INT DEFAULT 0,
    ac_1 VARCHAR(100) DEFAULT '',
    ac_2_1 VARCHAR(100) DEFAULT '',
    ac_2_2 VARCHAR(100) DEFAULT '',
    ac_3 VARCHAR(100) DEFAULT '',
    ac_4 VARCHAR(100) DEFAULT '',
    ac_5 VARCHAR(100) DEFAULT '',
    ac_6 VARCHAR(100) DEFAULT '',
    ac_7 VARCHAR(100) DEFAULT '',
    ac_8 VARCHAR(100) DEFAULT '',
    ac_9 VARCHAR(100) DEFAULT '',
    ac_10 VARCHAR(100) DEFAULT '',
    ac_score VARCHAR(100) DEFAULT '0',
    ac_evaluation VARCHAR(100) DEFAULT '',
    ac_presc VARCHAR(100) DEFAULT '',
    ac_inuser VARCHAR(100) DEFAULT '',
    ac_indate DATETIME DEFAULT NULL,
    ac_upuser VARCHAR(100) DEFAULT '',
    ac_update DATETIME DEFAULT NULL
) DEFAULT CHARSET=utf8mb4;
