-- A sample student for the report example: class 1 spans 2022-2025, marks for two years.
INSERT INTO galraro_lop VALUES (1, 'K45 Toán', '2022-2025', '2022-2025', 'Chính quy', 'Sư phạm Toán');
INSERT INTO GALRARO_SinhVien VALUES (1, 1, 'SV0451', 'Lê Văn Cường', '2004-03-09', 'Bình Định');
INSERT INTO MARK_DiemRenLuyen VALUES (1, '2022-2023', 1, 85), (1, '2022-2023', 2, 92), (1, '2023-2024', 1, 75), (1, '2023-2024', 2, 68);
INSERT INTO GALRARO_HanhVi VALUES (1, 'Nghỉ học không phép 5 buổi');
INSERT INTO GALRARO_KyLuat VALUES (1, 1, '2023-2024');
INSERT INTO GALRARO_KyLuatSinhVien VALUES (1, 1);
INSERT INTO GALRARO_KhenThuong VALUES (1, '2022-2023', 'Sinh viên 5 tốt cấp trường');
INSERT INTO GALRARO_KhenThuongSinhVien VALUES (1, 1);
