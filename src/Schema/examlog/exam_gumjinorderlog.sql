-- exam_gumjinorderlog: columns of Models/ExamGumjinOrderModel.vb plus the log columns CsLog.Save writes
CREATE TABLE IF NOT EXISTS exam_gumjinorderlog (
    go_auto INT DEFAULT 0,
    go_eiauto INT DEFAULT 0,
    go_ejauto INT DEFAULT 0,
    go_yuhyung VARCHAR(100) DEFAULT '',
    go_sebuyuhyung VARCHAR(100) DEFAULT '',
    go_dc VARCHAR(100) DEFAULT '',
    go_dcuser VARCHAR(100) DEFAULT '',
    go_dcdate VARCHAR(14) DEFAULT '',
    go_inuser VARCHAR(100) DEFAULT '',
    go_indate VARCHAR(14) DEFAULT '',
    go_upuser VARCHAR(100) DEFAULT '',
    go_update VARCHAR(14) DEFAULT '',
    log_auto INT AUTO_INCREMENT PRIMARY KEY,
    log_kind VARCHAR(20) DEFAULT '',
    log_user VARCHAR(50) DEFAULT '',
    log_time DATETIME DEFAULT NULL
) DEFAULT CHARSET=utf8mb4;
