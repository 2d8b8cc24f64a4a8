-- exam_lifestyleinfolog: columns of Models/ExamLifestyleInfoModel.vb plus the log columns CsLog.Save writes
CREATE TABLE IF NOT EXISTS exam_lifestyleinfolog (
    li_auto INT DEFAULT 0,
    li_eiauto INT DEFAULT 0,
    li_gumjinymd VARCHAR(8) DEFAULT '',
    li_panjeongymd VARCHAR(8) DEFAULT '',
    li_placegubun VARCHAR(100) DEFAULT '',
    li_resultmethod VARCHAR(100) DEFAULT '',
    li_resultmethodymd VARCHAR(8) DEFAULT '',
    li_doctormeonheo VARCHAR(100) DEFAULT '',
    li_doctorname VARCHAR(100) DEFAULT '',
    li_doctorjumin VARCHAR(200) DEFAULT '',
    li_inuser VARCHAR(100) DEFAULT '',
    li_indate DATETIME DEFAULT NULL,
    li_upuser VARCHAR(100) DEFAULT '',
    li_update DATETIME DEFAULT NULL,
    log_auto INT AUTO_INCREMENT PRIMARY KEY,
    log_kind VARCHAR(20) DEFAULT '',
    log_user VARCHAR(50) DEFAULT '',
    log_time DATETIME DEFAULT NULL
) DEFAULT CHARSET=utf8mb4;
