-- exam_overweight: columns of Models/ExamOverWeightModel.vb
CREATE TABLE IF NOT EXISTS exam_overweight (
    ow_auto INT AUTO_INCREMENT PRIMARY KEY,
    ow_eiauto INT DEFAULT 0,
    ow_1 VARCHAR(100) DEFAULT '',
    ow_2 VARCHAR(100) DEFAULT '',
    ow_3 VARCHAR(100) DEFAULT '',
    ow_evaluation VARCHAR(100) DEFAULT '',
    ow_presc1 VARCHAR(100) DEFAULT '0',
    ow_presc2 VARCHAR(100) DEFAULT '0',
    ow_presc3 VARCHAR(100) DEFAULT '0',
    ow_presc4 VARCHAR(100) DEFAULT '0',
    ow_presc5 VARCHAR(100) DEFAULT '0',
    ow_presc6 VARCHAR(100) DEFAULT '0',
    ow_presc7 VARCHAR(100) DEFAULT '0',
    ow_inuser VARCHAR(100) DEFAULT '',
    ow_indate DATETIME DEFAULT NULL,
    ow_upuser VARCHAR(100) DEFAULT '',
    ow_update DATETIME DEFAULT NULL
) DEFAULT CHARSET=utf8mb4;
