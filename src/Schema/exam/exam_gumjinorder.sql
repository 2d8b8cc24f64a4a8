-- exam_gumjinorder: columns of Models/ExamGumjinOrderModel.vb
CREATE TABLE IF NOT EXISTS exam_gumjinorder (
    go_auto INT AUTO_INCREMENT PRIMARY KEY,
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
    go_update VARCHAR(14) DEFAULT ''
) DEFAULT CHARSET=utf8mb4;
