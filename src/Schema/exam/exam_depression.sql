-- exam_depression: columns of Models/ExamDepressionModel.vb
CREATE TABLE IF NOT EXISTS exam_depression (
    dp_auto INT AUTO_INCREMENT PRIMARY KEY,
    dp_eiauto INT DEFAULT 0,
    dp_1 VARCHAR(100) DEFAULT '',
    dp_2 VARCHAR(100) DEFAULT '',
    dp_3 VARCHAR(100) DEFAULT '',
    dp_4 VARCHAR(100) DEFAULT '',
    dp_5 VARCHAR(100) DEFAULT '',
    dp_6 VARCHAR(100) DEFAULT '',
    dp_7 VARCHAR(100) DEFAULT '',
    dp_8 VARCHAR(100) DEFAULT '',
    dp_9 VARCHAR(100) DEFAULT '',
    dp_9_result VARCHAR(100) DEFAULT '',
    dp_score VARCHAR(100) DEFAULT '',
    dp_evaluation VARCHAR(100) DEFAULT '',
    dp_guidestatus VARCHAR(100) DEFAULT '',
    dp_inuser VARCHAR(100) DEFAULT '',
    dp_indate DATETIME DEFAULT NULL,
    dp_upuser VARCHAR(100) DEFAULT '',
    dp_update DATETIME DEFAULT NULL
) DEFAULT CHARSET=utf8mb4;
