-- exam_sugumlog: columns of Models/ExamSugumModel.vb plus the log columns CsLog.Save writes
CREATE TABLE IF NOT EXISTS exam_sugumlog (
    es_auto INT DEFAULT 0,
    es_eiauto INT DEFAULT 0,
    es_exam_ymd VARCHAR(8) DEFAULT '',
    es_exam_place VARCHAR(100) DEFAULT '',
    es_exam_code VARCHAR(100) DEFAULT '',
    es_exam_myung VARCHAR(100) DEFAULT '',
    es_exam_jongryu VARCHAR(100) DEFAULT '',
    log_auto INT AUTO_INCREMENT PRIMARY KEY,
    log_kind VARCHAR(20) DEFAULT '',
    log_user VARCHAR(50) DEFAULT '',
    log_time DATETIME DEFAULT NULL
) DEFAULT CHARSET=utf8mb4;
