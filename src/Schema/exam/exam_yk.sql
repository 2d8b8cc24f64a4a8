-- exam_yk: columns of Models/ExamYkModel.vb
CREATE TABLE IF NOT EXISTS exam_yk (
    ey_auto INT AUTO_INCREMENT PRIMARY KEY,
    ey_ykauto INT DEFAULT 0,
    ey_ymd VARCHAR(8) DEFAULT '',
    ey_yuhyung VARCHAR(100) DEFAULT '',
    ey_sebu VARCHAR(100) DEFAULT '',
    ey_inuser VARCHAR(100) DEFAULT '',
    ey_indate DATETIME DEFAULT NULL,
    ey_upuser VARCHAR(100) DEFAULT '',
    ey_update DATETIME DEFAULT NULL
) DEFAULT CHARSET=utf8mb4;
