-- exam_cost: columns of Models/ExamCostModel.vb
CREATE TABLE IF NOT EXISTS exam_cost (
    ct_auto INT AUTO_INCREMENT PRIMARY KEY,
    ct_eiauto INT DEFAULT 0,
    ct_yuhyung VARCHAR(100) DEFAULT '',
    ct_sebuyuhyung VARCHAR(100) DEFAULT '',
    ct_total INT DEFAULT 0,
    ct_jinlyo INT DEFAULT 0,
    ct_cheonggu INT DEFAULT 0,
    ct_bogeon INT DEFAULT 0,
    ct_bonin INT DEFAULT 0
) DEFAULT CHARSET=utf8mb4;
