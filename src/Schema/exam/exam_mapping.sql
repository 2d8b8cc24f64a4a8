-- exam_mapping: columns of Models/ExamMappingModel.vb
CREATE TABLE IF NOT EXISTS exam_mapping (
    mp_gubun VARCHAR(100) DEFAULT '',
    mp_code VARCHAR(100) DEFAULT '',
    mp_exam VARCHAR(100) DEFAULT '',
    mp_ycode VARCHAR(100) DEFAULT '',
    mp_subcode VARCHAR(100) DEFAULT '',
    mp_myung VARCHAR(100) DEFAULT '',
    mp_submyung VARCHAR(100) DEFAULT '',
    PRIMARY KEY (mp_gubun, mp_code)
) DEFAULT CHARSET=utf8mb4;
