-- exam_cancerinfo: columns of Models/ExamCancerInfoModel.vb
CREATE TABLE IF NOT EXISTS exam_cancerinfo (
    ci_auto INT AUTO_INCREMENT PRIMARY KEY,
    ci_eiauto INT DEFAULT 0,
    ci_wi_fee VARCHAR(100) DEFAULT '',
    ci_wi_prior VARCHAR(100) DEFAULT '0',
    ci_ganup_fee VARCHAR(100) DEFAULT '',
    ci_ganup_prior VARCHAR(100) DEFAULT '0',
    ci_gandown_fee VARCHAR(100) DEFAULT '',
    ci_gandown_prior VARCHAR(100) DEFAULT '0',
    ci_daejang_fee VARCHAR(100) DEFAULT '',
    ci_daejang_prior VARCHAR(100) DEFAULT '0',
    ci_daejang_cheonggu VARCHAR(100) DEFAULT '0',
    ci_yubang_fee VARCHAR(100) DEFAULT '',
    ci_yubang_prior VARCHAR(100) DEFAULT '0',
    ci_womb_fee VARCHAR(100) DEFAULT '',
    ci_womb_prior VARCHAR(100) DEFAULT '0',
    ci_pye_fee VARCHAR(100) DEFAULT '',
    ci_pye_prior VARCHAR(100) DEFAULT '0'
) DEFAULT CHARSET=utf8mb4;
