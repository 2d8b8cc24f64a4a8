-- exam_yklog: columns of Models/ExamYkModel.vb plus the log columns CsLog.Save writes
CREATE TABLE IF NOT EXISTS exam_yklog (
    ey_auto INT DEFAULT 0,
    ey_ykauto INT DEFAULT 0,
    ey_ymd VARCHAR(8) DEFAULT '',
    ey_yuhyung VARCHAR(100) DEFAULT '',
    ey_sebu VARCHAR(100) DEFAULT '',
    ey_inuser VARCHAR(100) DEFAULT '',
    ey_indate DATETIME DEFAULT NULL,
    ey_upuser VARCHAR(100) DEFAULT '',
    ey_update DATETIME DEFAULT NULL,
    log_auto INT AUTO_INCREMENT PRIMARY KEY,
    log_kind VARCHAR(20) DEFAULT '',
    log_user VARCHAR(50) DEFAULT '',
    log_time DATETIME DEFAULT NULL
) DEFAULT CHARSET=utf8mb4;
