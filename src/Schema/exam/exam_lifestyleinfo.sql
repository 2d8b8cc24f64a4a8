-- exam_lifestyleinfo: columns of Models/ExamLifestyleInfoModel.vb
CREATE TABLE IF NOT EXISTS exam_lifestyleinfo (
    li_auto INT AUTO_INCREMENT PRIMARY KEY,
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
    li_update DATETIME DEFAULT NULL
) DEFAULT CHARSET=utf8mb4;
