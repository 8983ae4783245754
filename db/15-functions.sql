-- Functions called by name from the given SQL (the SQL Server stand-in drops the "dbo." prefix).

DELIMITER $$

-- Next admission decision number of an intake year: one more than the largest number already
-- given to that year's admitted applicants (frmDangKyTuyenSinh_XetDuyet.vb:98).
CREATE FUNCTION GetMaxSoQD(p_Nam INT) RETURNS VARCHAR(20)
READS SQL DATA
BEGIN
    DECLARE n INT;
    SELECT IFNULL(MAX(CAST(h.So_qd AS UNSIGNED)), 0) + 1 INTO n
    FROM STU_HoSoSinhVien h
    WHERE h.Nam_nhap_hoc = p_Nam AND h.Trung_tuyen = 1;
    RETURN CAST(n AS CHAR);
END$$

DELIMITER ;
