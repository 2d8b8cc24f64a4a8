-- exam_filedetails: columns of Models/ExamFileDetailsModel.vb
CREATE TABLE IF NOT EXISTS exam_filedetails (
    fd_auto INT AUTO_INCREMENT PRIMARY KEY,
    fd_fiauto INT DEFAULT 0,
    fd_flauto INT DEFAULT 0,
    fd_eiauto INT DEFAULT 0,
    fd_ejauto INT DEFAULT 0,
    fd_yuhyung VARCHAR(100) DEFAULT '',
    fd_sebu VARCHAR(100) DEFAULT ''
) DEFAULT CHARSET=utf8mb4;
