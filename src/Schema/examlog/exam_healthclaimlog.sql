-- exam_healthclaimlog: columns of Models/ExamHealthClaimModel.vb plus the log columns CsLog.Save writes
CREATE TABLE IF NOT EXISTS exam_healthclaimlog (
    hc_auto BIGINT DEFAULT 0,
    hc_ymd VARCHAR(8) DEFAULT '',
    hc_gubun VARCHAR(100) DEFAULT '',
    hc_code VARCHAR(100) DEFAULT '',
    hc_kumak INT DEFAULT NULL,
    log_auto INT AUTO_INCREMENT PRIMARY KEY,
    log_kind VARCHAR(20) DEFAULT '',
    log_user VARCHAR(50) DEFAULT '',
    log_time DATETIME DEFAULT NULL
) DEFAULT CHARSET=utf8mb4;
