-- exam_crlog: columns of Models/ExamCrModel.vb plus the log columns CsLog.Save writes
CREATE TABLE IF NOT EXISTS exam_crlog (
    cr_gumjingubun VARCHAR(100) DEFAULT '',
    cr_subgubun VARCHAR(100) DEFAULT '',
    cr_code VARCHAR(100) DEFAULT '',
    cr_target VARCHAR(100) DEFAULT '',
    cr_panjeong VARCHAR(100) DEFAULT '',
    cr_myung VARCHAR(100) DEFAULT '',
    log_auto INT AUTO_INCREMENT PRIMARY KEY,
    log_kind VARCHAR(20) DEFAULT '',
    log_user VARCHAR(50) DEFAULT '',
    log_time DATETIME DEFAULT NULL
) DEFAULT CHARSET=utf8mb4;
