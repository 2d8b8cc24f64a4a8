-- exam_overweightlog: columns of Models/ExamOverWeightModel.vb plus the log columns CsLog.Save writes
CREATE TABLE IF NOT EXISTS exam_overweightlog (
    ow_auto INT DEFAULT 0,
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
    ow_update DATETIME DEFAULT NULL,
    log_auto INT AUTO_INCREMENT PRIMARY KEY,
    log_kind VARCHAR(20) DEFAULT '',
    log_user VARCHAR(50) DEFAULT '',
    log_time DATETIME DEFAULT NULL
) DEFAULT CHARSET=utf8mb4;
