-- exam_file: columns of Models/ExamFileModel.vb
CREATE TABLE IF NOT EXISTS exam_file (
    fi_auto INT AUTO_INCREMENT PRIMARY KEY,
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
    fi_update DATETIME DEFAULT NULL
) DEFAULT CHARSET=utf8mb4;
