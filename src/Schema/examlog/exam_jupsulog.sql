-- exam_jupsulog: columns of Models/ExamJupsuModel.vb plus the log columns CsLog.Save writes
CREATE TABLE IF NOT EXISTS exam_jupsulog (
    ej_auto INT DEFAULT 0,
    ej_eiauto INT DEFAULT 0,
    ej_ymd VARCHAR(8) DEFAULT '',
    ej_state VARCHAR(100) DEFAULT '',
    ej_chart VARCHAR(100) DEFAULT '',
    ej_yuhyung VARCHAR(100) DEFAULT '',
    ej_jupsuyn VARCHAR(100) DEFAULT '',
    ej_dc VARCHAR(100) DEFAULT '',
    ej_dcuser VARCHAR(100) DEFAULT '',
    ej_dcdate VARCHAR(14) DEFAULT '',
    ej_inuser VARCHAR(100) DEFAULT '',
    ej_indate VARCHAR(14) DEFAULT '',
    ej_upuser VARCHAR(100) DEFAULT '',
    ej_update VARCHAR(14) DEFAULT '',
    log_auto INT AUTO_INCREMENT PRIMARY KEY,
    log_kind VARCHAR(20) DEFAULT '',
    log_user VARCHAR(50) DEFAULT '',
    log_time DATETIME DEFAULT NULL
) DEFAULT CHARSET=utf8mb4;
