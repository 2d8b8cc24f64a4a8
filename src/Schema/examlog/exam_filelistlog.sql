-- exam_filelistlog: columns of Models/ExamFileListModel.vb plus the log columns CsLog.Save writes
CREATE TABLE IF NOT EXISTS exam_filelistlog (
    fl_auto INT DEFAULT 0,
    fl_fiauto INT DEFAULT 0,
    fl_eiauto INT DEFAULT 0,
    fl_ejauto INT DEFAULT 0,
    fl_jupsuymd VARCHAR(8) DEFAULT '',
    fl_chart VARCHAR(100) DEFAULT '',
    fl_name VARCHAR(100) DEFAULT '',
    fl_birthdate VARCHAR(8) DEFAULT '',
    fl_lifestyle TINYINT(1) NOT NULL DEFAULT 0,
    fl_dc VARCHAR(100) DEFAULT '0',
    fl_inuser VARCHAR(100) DEFAULT '',
    fl_indate DATETIME DEFAULT NULL,
    fl_upuser VARCHAR(100) DEFAULT '',
    fl_update DATETIME DEFAULT NULL,
    log_auto INT AUTO_INCREMENT PRIMARY KEY,
    log_kind VARCHAR(20) DEFAULT '',
    log_user VARCHAR(50) DEFAULT '',
    log_time DATETIME DEFAULT NULL
) DEFAULT CHARSET=utf8mb4;
