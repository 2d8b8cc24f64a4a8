-- exam_sugum: columns of Models/ExamSugumModel.vb
CREATE TABLE IF NOT EXISTS exam_sugum (
    es_auto INT AUTO_INCREMENT PRIMARY KEY,
    es_eiauto INT DEFAULT 0,
    es_exam_ymd VARCHAR(8) DEFAULT '',
    es_exam_place VARCHAR(100) DEFAULT '',
    es_exam_code VARCHAR(100) DEFAULT '',
    es_exam_myung VARCHAR(100) DEFAULT '',
    es_exam_jongryu VARCHAR(100) DEFAULT ''
) DEFAULT CHARSET=utf8mb4;
