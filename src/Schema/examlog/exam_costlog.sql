-- exam_costlog: columns of Models/ExamCostModel.vb plus the log columns CsLog.Save writes
CREATE TABLE IF NOT EXISTS exam_costlog (
    ct_auto INT DEFAULT 0,
    ct_eiauto INT DEFAULT 0,
    ct_yuhyung VARCHAR(100) DEFAULT '',
    ct_sebuyuhyung VARCHAR(100) DEFAULT '',
    ct_total INT DEFAULT 0,
    ct_jinlyo INT DEFAULT 0,
    ct_cheonggu INT DEFAULT 0,
    ct_bogeon INT DEFAULT 0,
    ct_bonin INT DEFAULT 0,
    log_auto INT AUTO_INCREMENT PRIMARY KEY,
    log_kind VARCHAR(20) DEFAULT '',
    log_user VARCHAR(50) DEFAULT '',
    log_time DATETIME DEFAULT NULL
) DEFAULT CHARSET=utf8mb4;
