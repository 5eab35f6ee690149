-- belroZo: the plainest seed rows: what the program reads at start (frmMain: shop, bill
-- prefixes, default remarks, printers; Module1.show_barcode: label layouts) and the rows the code
-- names (the cash customer str_cash(0), the unknown supplier str_unknown(0)/(1)).
-- One transaction: start-db.sh loads it where headbill is empty.

SET NAMES utf8;
START TRANSACTION;

-- The shop; its data is entered in frmDatashop. VAT 7 percent.
INSERT INTO datashop (sh_name, sh_owner, sh_address, sh_branch_no, sh_regis, sh_vat_no,
                      sh_address1, sh_address2, sh_tel, sh_fax, sh_website, sh_email, sh_vat_rate)
VALUES ('ร้านค้าตัวอย่าง', '', '0', '', '', '', '', '', '', '', '', '', 7);

-- Document number prefixes: a number is prefix + yyMM- + six digits, e.g. SA2401-000001.
INSERT INTO headbill (Bill_SALE, Bill_PO, Bill_RP, Bill_IV, Bill_TI, Bill_BI, Bill_QU)
VALUES ('SA', 'PO', 'RP', 'IV', 'TI', 'BI', 'QU');

-- Default remarks of the nine document kinds, empty until entered in frmDatashop.
INSERT INTO remark (re_id, re_row1, re_row2, re_row3) VALUES
  ('001', '', '', ''),   -- SALE
  ('002', '', '', ''),   -- PO
  ('003', '', '', ''),   -- RP
  ('004', '', '', ''),   -- IV
  ('005', '', '', ''),   -- TI
  ('006', '', '', ''),   -- BI
  ('007', '', '', ''),   -- QU
  ('008', '', '', ''),   -- TIIV
  ('009', '', '', '');   -- TIIVBI

-- Printers of the receipt, the delivery note and the tax invoice: the default printer, A4,
-- no copy, preview first; no cash drawer.
INSERT INTO printerdevice (printer_name, paper_size, copy_type, print_preview, text_footer,
                           cashdrawer, cashporttype, cashportname) VALUES
  ('', '1', '0', '1', '', '0', '', ''),
  ('', '1', '0', '1', '', '0', '', ''),
  ('', '1', '0', '1', '', '0', '', '');

-- Label layouts in millimetres: left, right, top, bottom margins, label width and height,
-- column and row gap. Bid 3, 4, 5: A4 paper (frmBarcode2 Rtype1), 3, 4 and 5 labels across;
-- Bid 7, 9, 10: the other label paper (Rtype2), A7 (4 x 10), A9 (3 x 10) and A10 (3 x 8 labels).
INSERT INTO barcode (Bid, Bleft, Bright, Btop, Bbottom, Bboxwidth, Bboxheight, Bspacecol, Bspacerow) VALUES
  (3,  2, 2,  2,  2, 32, 25, 2, 2),
  (4,  2, 2,  2,  2, 24, 20, 2, 2),
  (5,  2, 2,  2,  2, 19, 15, 1, 2),
  (7,  5, 5, 10, 10, 48, 27, 2, 0),
  (9,  5, 5, 10, 10, 64, 27, 3, 0),
  (10, 5, 5, 10, 10, 64, 34, 3, 0);

-- The cash customer (Module1.str_cash(0)).
INSERT INTO customer (cus_id, cus_name) VALUES ('0000000', 'ลูกค้าเงินสด');

-- The unknown supplier (Module1.str_unknown(0), str_unknown(1)).
INSERT INTO company (cid, cname) VALUES ('0000000', 'ไม่ระบุ');

COMMIT;
