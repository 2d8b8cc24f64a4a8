-- exam_filelog: columns of Models/ExamFileModel.vb plus the log columns CsLog.Save writes
CREATE TABLE IF NOT EXISTS exam_filelog (
    fi_auto INT DEFAULT 0,
    fi_creationymd VARCHAR(8) DEFAULT '',
    fi_targetgubun VARCHAR(100) DEFAULT '',
    fi_gumjingubun VARCHAR(100) DEFAULT '',
    fi_gumjinyuhyung VARCHAR(100) DEFAULT '',
    fi_yuhyung VARCHAR(100) DEFAULT '',
    fi_filename VARCHAR(100) DEFAULT '',
    fi_creategubun VARCHAR(100) DEFAULT '',
    fi_dc VARCHAR(100) DEFAULT '0',
    fi_inuser VARCHAR(100) DEFAULT '',
    fi_indate DATETIME DEFAULT NULL,
    fi_upuser VARCHAR(100) DEFAULT '',
    fi_update DATETIME DEFAULT NULL,
    log_auto INT AUTO_INCREMENT PRIMARY KEY,
    log_kind VARCHAR(20) DEFAULT '',
    log_user VARCHAR(50) DEFAULT '',
    log_time DATETIME DEFAULT NULL
) DEFAULT CHARSET=utf8mb4;
