-- exam_cr: columns of Models/ExamCrModel.vb
CREATE TABLE IF NOT EXISTS exam_cr (
    cr_gumjingubun VARCHAR(100) DEFAULT '',
    cr_subgubun VARCHAR(100) DEFAULT '',
    cr_code VARCHAR(100) DEFAULT '',
    cr_target VARCHAR(100) DEFAULT '',
    cr_panjeong VARCHAR(100) DEFAULT '',
    cr_myung VARCHAR(100) DEFAULT '',
    PRIMARY KEY (cr_gumjingubun, cr_subgubun, cr_code)
) DEFAULT CHARSET=utf8mb4;
