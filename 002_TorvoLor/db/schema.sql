-- The school database that rptBangDiemRL reads, in its plainest form, for MariaDB.
-- Table names are case-sensitive here: they stand as the report's SQL writes them.

CREATE OR REPLACE TABLE GALRARO_XeploaiRenLuyen (
    ID_xep_loai INT AUTO_INCREMENT PRIMARY KEY,
    Xep_loai VARCHAR(50) NOT NULL,
    Tu_diem DOUBLE NOT NULL,
    Den_diem DOUBLE NOT NULL
);

-- Conduct ranks: a score above Tu_diem and up to Den_diem. A zero score takes the last row.
INSERT INTO GALRARO_XeploaiRenLuyen (Xep_loai, Tu_diem, Den_diem) VALUES
    ('Xuất sắc', 90, 100),
    ('Tốt', 80, 90),
    ('Khá', 70, 80),
    ('TB. Khá', 60, 70),
    ('Trung bình', 50, 60),
    ('Yếu', 30, 50),
    ('Kém', 0, 30);

CREATE OR REPLACE TABLE galraro_lop (
    ID_lop INT PRIMARY KEY,
    Ten_lop VARCHAR(100) NOT NULL,
    Nien_khoa VARCHAR(9) NOT NULL,
    Khoa_hoc VARCHAR(50),
    Ten_he VARCHAR(100),
    Chuyen_nganh VARCHAR(200)
);

CREATE OR REPLACE TABLE GALRARO_SinhVien (
    ID_sv INT PRIMARY KEY,
    ID_lop INT NOT NULL,
    Ma_sv VARCHAR(20) NOT NULL,
    Ho_ten VARCHAR(100) NOT NULL,
    Ngay_sinh DATE,
    Noi_sinh VARCHAR(200)
);

CREATE OR REPLACE TABLE MARK_DiemRenLuyen (
    ID_sv INT NOT NULL,
    Nam_hoc VARCHAR(9) NOT NULL,
    Hoc_ky INT NOT NULL,
    Diem DOUBLE NOT NULL
);

CREATE OR REPLACE TABLE GALRARO_HanhVi (
    ID_hanh_vi INT PRIMARY KEY,
    Hanh_vi VARCHAR(500) NOT NULL
);

CREATE OR REPLACE TABLE GALRARO_KyLuat (
    ID_ky_luat INT PRIMARY KEY,
    ID_hanh_vi INT NOT NULL,
    Nam_hoc VARCHAR(9) NOT NULL
);

CREATE OR REPLACE TABLE GALRARO_KyLuatSinhVien (
    ID_sv INT NOT NULL,
    ID_ky_luat INT NOT NULL
);

CREATE OR REPLACE TABLE GALRARO_KhenThuong (
    ID_khen_thuong INT PRIMARY KEY,
    Nam_hoc VARCHAR(9) NOT NULL,
    Noi_dung VARCHAR(500) NOT NULL
);

CREATE OR REPLACE TABLE GALRARO_KhenThuongSinhVien (
    ID_sv INT NOT NULL,
    ID_khen_thuong INT NOT NULL
);

DELIMITER //
CREATE OR REPLACE PROCEDURE GALRARO_LoadSV_ByID_sv(IN ID_sv INT)
BEGIN
    SELECT sv.Ho_ten, sv.Ngay_sinh, sv.Noi_sinh, lop.Ten_lop, sv.Ma_sv, lop.Ten_he, lop.Khoa_hoc, lop.Chuyen_nganh
    FROM GALRARO_SinhVien sv JOIN galraro_lop lop ON lop.ID_lop = sv.ID_lop
    WHERE sv.ID_sv = ID_sv;
END //
DELIMITER ;
