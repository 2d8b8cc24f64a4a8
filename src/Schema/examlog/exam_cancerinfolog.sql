-- exam_cancerinfolog: columns of Models/ExamCancerInfoModel.vb plus the log columns CsLog.Save writes
CREATE TABLE IF NOT EXISTS exam_cancerinfolog (
    ci_auto INT DEFAULT 0,
    ci_eiauto INT DEFAULT 0,
    ci_wi_fee VARCHAR(100) DEFAULT '',
    ci_wi_prior VARCHAR(100) DEFAULT '0',
    ci_ganup_fee VARCHAR(100) DEFAULT '',
    ci_ganup_prior VARCHAR(100) DEFAULT '0',
    ci_gandown_fee VARCHAR(100) DEFAULT '',
    ci_gandown_prior VARCHAR(100) DEFAULT '0',
    ci_daejang_fee VARCHAR(100) DEFAULT '',
    ci_daejang_prior VARCHAR(100) DEFAULT '0',
    ci_daejang_cheonggu VARCHAR(100) DEFAULT '0',
    ci_yubang_fee VARCHAR(100) DEFAULT '',
    ci_yubang_prior VARCHAR(100) DEFAULT '0',
    ci_womb_fee VARCHAR(100) DEFAULT '',
    ci_womb_prior VARCHAR(100) DEFAULT '0',
    ci_pye_fee VARCHAR(100) DEFAULT '',
    ci_pye_prior VARCHAR(100) DEFAULT '0',
    log_auto INT AUTO_INCREMENT PRIMARY KEY,
    log_kind VARCHAR(20) DEFAULT '',
    log_user VARCHAR(50) DEFAULT '',
    log_time DATETIME DEFAULT NULL
) DEFAULT CHARSET=utf8mb4;
