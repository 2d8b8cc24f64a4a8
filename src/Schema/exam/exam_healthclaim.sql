-- exam_healthclaim: columns of Models/ExamHealthClaimModel.vb
CREATE TABLE IF NOT EXISTS exam_healthclaim (
    hc_auto BIGINT AUTO_INCREMENT PRIMARY KEY,
    hc_ymd VARCHAR(8) DEFAULT '',
    hc_gubun VARCHAR(100) DEFAULT '',
    hc_code VARCHAR(100) DEFAULT '',
    hc_kumak INT DEFAULT NULL,
    UNIQUE KEY (hc_ymd, hc_gubun, hc_code)
) DEFAULT CHARSET=utf8mb4;
