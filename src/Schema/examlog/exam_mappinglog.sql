-- exam_mappinglog: columns of Models/ExamMappingModel.vb plus the log columns CsLog.Save writes
CREATE TABLE IF NOT EXISTS exam_mappinglog (
    mp_gubun VARCHAR(100) DEFAULT '',
    mp_code VARCHAR(100) DEFAULT '',
    mp_exam VARCHAR(100) DEFAULT '',
    mp_ycode VARCHAR(100) DEFAULT '',
    mp_subcode VARCHAR(100) DEFAULT '',
    mp_myung VARCHAR(100) DEFAULT '',
    mp_submyung VARCHAR(100) DEFAULT '',
    log_auto INT AUTO_INCREMENT PRIMARY KEY,
    log_kind VARCHAR(20) DEFAULT '',
    log_user VARCHAR(50) DEFAULT '',
    log_time DATETIME DEFAULT NULL
) DEFAULT CHARSET=utf8mb4;
