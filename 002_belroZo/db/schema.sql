-- belroZo sales program: MariaDB/MySQL schema.
-- Tables and columns are named as the program's code names them (SQL strings, reader and
-- DataTable column names, the DSSALE report tables). Columns marked "(by analogy)" are not named
-- by the first-commit code; they follow the program's naming of the neighbouring document table
-- so that the save jobs have a place for the form's fields.
-- Money, quantities and rates are DOUBLE; codes and flags are text ('0'/'1'); dates are DATE.
-- Times are VARCHAR: the code stores Now.ToShortTimeString, whose form follows the culture
-- (e.g. "3:45 PM"), which a TIME column refuses.
-- Created only where missing, so a broken load can be run again. start-db.sh takes the last
-- table (quotation) as the sign that the schema is loaded.

SET NAMES utf8;

-- ---------------------------------------------------------------- shop settings (read at start)

-- frmMain.show_datashop: Select * From datashop, first row, by name.
CREATE TABLE IF NOT EXISTS datashop (
  sh_name       VARCHAR(255) NOT NULL DEFAULT '',
  sh_owner      VARCHAR(255) NOT NULL DEFAULT '',
  sh_address    VARCHAR(100) NOT NULL DEFAULT '',   -- head office or branch (MThead_or_branch)
  sh_branch_no  VARCHAR(20)  NOT NULL DEFAULT '',
  sh_regis      VARCHAR(50)  NOT NULL DEFAULT '',
  sh_vat_no     VARCHAR(20)  NOT NULL DEFAULT '',
  sh_address1   VARCHAR(255) NOT NULL DEFAULT '',
  sh_address2   VARCHAR(255) NOT NULL DEFAULT '',
  sh_tel        VARCHAR(100) NOT NULL DEFAULT '',
  sh_fax        VARCHAR(100) NOT NULL DEFAULT '',
  sh_website    VARCHAR(255) NOT NULL DEFAULT '',
  sh_email      VARCHAR(255) NOT NULL DEFAULT '',
  sh_vat_rate   DOUBLE       NOT NULL DEFAULT 7     -- read as text: "0" gives vat_div 100
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

-- frmMain.show_headbill: Select * From headbill, first row: document number prefixes.
CREATE TABLE IF NOT EXISTS headbill (
  Bill_SALE  VARCHAR(10) NOT NULL DEFAULT '',
  Bill_PO    VARCHAR(10) NOT NULL DEFAULT '',
  Bill_RP    VARCHAR(10) NOT NULL DEFAULT '',
  Bill_IV    VARCHAR(10) NOT NULL DEFAULT '',
  Bill_TI    VARCHAR(10) NOT NULL DEFAULT '',
  Bill_BI    VARCHAR(10) NOT NULL DEFAULT '',
  Bill_QU    VARCHAR(10) NOT NULL DEFAULT ''
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

-- Default document remarks. frmMain/frmDatashop.show_remark read the rows by position
-- (no ORDER BY; the primary key keeps them in re_id order): 001 SALE, 002 PO, 003 RP, 004 IV,
-- 005 TI, 006 BI, 007 QU, 008 TIIV, 009 TIIVBI. frmDatashop.save_remark updates by re_id.
CREATE TABLE IF NOT EXISTS remark (
  re_id    VARCHAR(3)   NOT NULL,
  re_row1  VARCHAR(255) NOT NULL DEFAULT '',
  re_row2  VARCHAR(255) NOT NULL DEFAULT '',
  re_row3  VARCHAR(255) NOT NULL DEFAULT '',
  PRIMARY KEY (re_id)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

-- frmMain.show_printerdevice: Select * From printerdevice, rows 0..2 = receipt, delivery note,
-- tax invoice printers; footer and cash drawer from row 0.
CREATE TABLE IF NOT EXISTS printerdevice (
  printer_name   VARCHAR(255) NOT NULL DEFAULT '',
  paper_size     VARCHAR(2)   NOT NULL DEFAULT '1',  -- 1 A4, 2 9"x5.5", 3 9"x11", 4 slip 58, 5 slip 80
  copy_type      VARCHAR(2)   NOT NULL DEFAULT '0',
  print_preview  VARCHAR(2)   NOT NULL DEFAULT '1',
  text_footer    VARCHAR(255) NOT NULL DEFAULT '',
  cashdrawer     VARCHAR(2)   NOT NULL DEFAULT '0',
  cashporttype   VARCHAR(2)   NOT NULL DEFAULT '',   -- 1 COM, 2 USB
  cashportname   VARCHAR(100) NOT NULL DEFAULT ''
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

-- Barcode label layouts in millimetres (frmBarcode2 Lsave updates by Bid; Module1.show_barcode
-- fills margin_barcode3/4/5 and margin_barcodeA7/A9/A10 from Bid 3, 4, 5, 7, 9, 10).
CREATE TABLE IF NOT EXISTS barcode (
  Bid         INT    NOT NULL,
  Bleft       DOUBLE NOT NULL DEFAULT 0,
  Bright      DOUBLE NOT NULL DEFAULT 0,
  Btop        DOUBLE NOT NULL DEFAULT 0,
  Bbottom     DOUBLE NOT NULL DEFAULT 0,
  Bboxwidth   DOUBLE NOT NULL DEFAULT 0,
  Bboxheight  DOUBLE NOT NULL DEFAULT 0,
  Bspacecol   DOUBLE NOT NULL DEFAULT 0,
  Bspacerow   DOUBLE NOT NULL DEFAULT 0,
  PRIMARY KEY (Bid)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

-- ---------------------------------------------------------------- people

-- Customers (frmCustomer picker; frmSale/frmQU Tcus_*; frmUCdashboard joins c.cus_name).
-- The cash customer's id is Module1.str_cash(0).
CREATE TABLE IF NOT EXISTS customer (
  cus_id        VARCHAR(20)  NOT NULL,
  cus_name      VARCHAR(255) NOT NULL DEFAULT '',
  cus_address1  VARCHAR(255) NOT NULL DEFAULT '',
  cus_address2  VARCHAR(255) NOT NULL DEFAULT '',
  cus_tel       VARCHAR(100) NOT NULL DEFAULT '',
  cus_fax       VARCHAR(100) NOT NULL DEFAULT '',
  cus_contact   VARCHAR(255) NOT NULL DEFAULT '',
  cus_taxid     VARCHAR(20)  NOT NULL DEFAULT '',
  PRIMARY KEY (cus_id)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

-- Suppliers (frmCompany picker; frmPO/frmStockIn Tcom_*; orderlist.cid; DSSALE cname).
-- The unknown supplier is Module1.str_unknown(0) / str_unknown(1).
CREATE TABLE IF NOT EXISTS company (
  cid        VARCHAR(20)  NOT NULL,
  cname      VARCHAR(255) NOT NULL DEFAULT '',
  caddress1  VARCHAR(255) NOT NULL DEFAULT '',
  caddress2  VARCHAR(255) NOT NULL DEFAULT '',
  ctel       VARCHAR(100) NOT NULL DEFAULT '',
  cfax       VARCHAR(100) NOT NULL DEFAULT '',
  ctaxid     VARCHAR(20)  NOT NULL DEFAULT '',
  PRIMARY KEY (cid)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

-- Branches of a supplier (frmPO CBbranch: the branch numbers of the supplier in Tcom_id; the chosen
-- one's name goes to Tbranch_name and its address to the address boxes; orderlist.Obranch_no).
CREATE TABLE IF NOT EXISTS companybranch (
  cid           VARCHAR(20)  NOT NULL,
  cbranch_no    VARCHAR(20)  NOT NULL,
  cbranch_name  VARCHAR(255) NOT NULL DEFAULT '',
  caddress1     VARCHAR(255) NOT NULL DEFAULT '',
  caddress2     VARCHAR(255) NOT NULL DEFAULT '',
  PRIMARY KEY (cid, cbranch_no)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

-- Employees / sellers (frmemployee, frmDialogSeller, frmQU Tsale_name).
CREATE TABLE IF NOT EXISTS employee (
  emp_id    VARCHAR(20)  NOT NULL,
  emp_name  VARCHAR(255) NOT NULL DEFAULT '',
  PRIMARY KEY (emp_id)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

-- ---------------------------------------------------------------- products

-- Product types; type_id is four digits ("0001"): frmProTransOnline Add_Type takes MAX + 1.
CREATE TABLE IF NOT EXISTS producttype (
  type_id    VARCHAR(10)  NOT NULL,
  type_name  VARCHAR(255) NOT NULL DEFAULT '',
  PRIMARY KEY (type_id)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

-- Products (frmAddProduct, frmAddProductList, frmProductTransferRec insert; frmProduct sets
-- Pnosale). New codes are yy + five digits (len_id_code 7); any other code is kept as typed.
CREATE TABLE IF NOT EXISTS product (
  Pcode       VARCHAR(50)  NOT NULL,
  type_id     VARCHAR(10)  NOT NULL DEFAULT '',
  Pname1      VARCHAR(255) NOT NULL DEFAULT '',
  Pname2      VARCHAR(255) NOT NULL DEFAULT '',
  Pqty        DOUBLE       NOT NULL DEFAULT 0,
  Punit       VARCHAR(50)  NOT NULL DEFAULT '',
  Pcost       DOUBLE       NOT NULL DEFAULT 0,
  Pprice      DOUBLE       NOT NULL DEFAULT 0,
  Pprice1     DOUBLE       NOT NULL DEFAULT 0,
  Pprice2     DOUBLE       NOT NULL DEFAULT 0,
  Pprice3     DOUBLE       NOT NULL DEFAULT 0,
  Pprice4     DOUBLE       NOT NULL DEFAULT 0,
  Pwarn1      DOUBLE       NOT NULL DEFAULT 0,
  Pwarn2      DOUBLE       NOT NULL DEFAULT 0,
  Psn         CHAR(1)      NOT NULL DEFAULT '0',   -- '1' = sold with serial numbers
  Paddby      VARCHAR(50)  NOT NULL DEFAULT '',
  Pdate       DATE         NULL,
  Ptime       VARCHAR(20)  NOT NULL DEFAULT '',
  Ppromotion  CHAR(1)      NOT NULL DEFAULT '0',
  Pnosale     CHAR(1)      NULL,                   -- NULL or '0' = on sale, '1' = stopped
  PRIMARY KEY (Pcode),
  KEY (type_id)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

-- Stock lots: one row per product and lot (Plot_id "00001" is the opening stock); the stock of a
-- product is Sum(Pqty_balance).
CREATE TABLE IF NOT EXISTS stocklog (
  Pcode         VARCHAR(50) NOT NULL,
  Plot_id       VARCHAR(10) NOT NULL,
  Pqty_in       DOUBLE      NOT NULL DEFAULT 0,
  Pcost         DOUBLE      NOT NULL DEFAULT 0,
  Pqty_balance  DOUBLE      NOT NULL DEFAULT 0,
  Paddby        VARCHAR(50) NOT NULL DEFAULT '',
  Pdate         DATE        NULL,
  Ptime         VARCHAR(20) NOT NULL DEFAULT '',
  Pstatus       VARCHAR(2)  NOT NULL DEFAULT '0',
  KEY (Pcode, Plot_id)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

-- Serial numbers / IMEI of products (frmSale looks a serial up here).
CREATE TABLE IF NOT EXISTS productsn (
  Pcode  VARCHAR(50)  NOT NULL,
  Psn    VARCHAR(100) NOT NULL,
  KEY (Psn),
  KEY (Pcode)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

-- Promotion of a product (one row written with each new product).
CREATE TABLE IF NOT EXISTS promotion (
  Pcode       VARCHAR(50) NOT NULL,
  PdateBegin  DATE        NULL,
  PdateEnd    DATE        NULL,
  Pdiscount   CHAR(1)     NOT NULL DEFAULT '0',
  Pdis_rate   DOUBLE      NOT NULL DEFAULT 0,
  Pdis_type   VARCHAR(10) NOT NULL DEFAULT '%',
  Pdis        DOUBLE      NOT NULL DEFAULT 0,
  Pproduct    CHAR(1)     NOT NULL DEFAULT '0',
  Pmyproduct  CHAR(1)     NOT NULL DEFAULT '0',
  Pprocode    VARCHAR(50) NOT NULL DEFAULT '',
  Pbuy_qty    DOUBLE      NOT NULL DEFAULT 0,
  Ppromo_qty  DOUBLE      NOT NULL DEFAULT 0,
  KEY (Pcode)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

-- Unit groups of frmProductUnit: UnitGroup is five digits (MAX + 1), UnitUnit the pack quantity.
CREATE TABLE IF NOT EXISTS productunit (
  UnitGroup  VARCHAR(10) NOT NULL,
  Pcode      VARCHAR(50) NOT NULL,
  UnitUnit   DOUBLE      NOT NULL DEFAULT 1,
  KEY (UnitGroup),
  KEY (Pcode)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

-- ---------------------------------------------------------------- sales

-- Sale lines, one row per line; the bill's header values are repeated on each line
-- (frmUCdashboard averages Sdis, Svattype and Svat over a bill's lines).
-- Sid = Bill_SALE + yyMM- + six digits. Scash_credit: 0 cash, 1 credit, 2 transfer, 3 cheque.
-- Svattype 0 = VAT included, else VAT added at Svat percent. Sdiscount is per unit, Sdis the
-- bill's discount amount.
CREATE TABLE IF NOT EXISTS salelist (
  Sid           VARCHAR(20)  NOT NULL,
  SIV           VARCHAR(20)  NOT NULL DEFAULT '',
  Sdate         DATE         NULL,
  Stime         VARCHAR(20)  NOT NULL DEFAULT '',   -- (by analogy: stocklog.Ptime, frmSale Ttime)
  Sdue_date     DATE         NULL,
  cus_id        VARCHAR(20)  NOT NULL DEFAULT '',
  Pcode         VARCHAR(50)  NOT NULL DEFAULT '',
  Ssn           VARCHAR(100) NOT NULL DEFAULT '',
  Sqty          DOUBLE       NOT NULL DEFAULT 0,
  Sunit         VARCHAR(50)  NOT NULL DEFAULT '',
  Sprice        DOUBLE       NOT NULL DEFAULT 0,
  Sdiscount     DOUBLE       NOT NULL DEFAULT 0,
  Scost         DOUBLE       NOT NULL DEFAULT 0,
  Sdis_rate     DOUBLE       NOT NULL DEFAULT 0,    -- (by analogy: orderlist.Odis_rate)
  Sdis_type     VARCHAR(10)  NOT NULL DEFAULT '',   -- (by analogy: orderlist.Odis_type)
  Sdis          DOUBLE       NOT NULL DEFAULT 0,
  Svattype      INT          NOT NULL DEFAULT 0,
  Svat          DOUBLE       NOT NULL DEFAULT 0,
  Scash_credit  CHAR(1)      NOT NULL DEFAULT '0',
  Sstatus       VARCHAR(2)   NOT NULL DEFAULT '0',
  Saddby        VARCHAR(50)  NOT NULL DEFAULT '',
  KEY (Sid),
  KEY (Sdate),
  KEY (Pcode),
  KEY (Ssn)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

-- Remarks of one sale (frmSale.show_remark: where Sid=@sid).
CREATE TABLE IF NOT EXISTS remarksale (
  Sid      VARCHAR(20)  NOT NULL,
  re_row1  VARCHAR(255) NOT NULL DEFAULT '',
  re_row2  VARCHAR(255) NOT NULL DEFAULT '',
  re_row3  VARCHAR(255) NOT NULL DEFAULT '',
  KEY (Sid)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

-- Payment state of a sale: Pafterpaid > 0 is still owed (frmUCdashboard.showSaleCredit).
CREATE TABLE IF NOT EXISTS paidsum (
  Sid         VARCHAR(20) NOT NULL,
  cus_id      VARCHAR(20) NOT NULL DEFAULT '',
  Pprepaid    DOUBLE      NOT NULL DEFAULT 0,
  Ppaid       DOUBLE      NOT NULL DEFAULT 0,
  Pafterpaid  DOUBLE      NOT NULL DEFAULT 0,
  KEY (Sid),
  KEY (cus_id)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

-- Cancelled sales (every sale summary leaves out Sid NOT IN (select Sid from salecancel)).
CREATE TABLE IF NOT EXISTS salecancel (
  Sid    VARCHAR(20) NOT NULL,
  Cuser  VARCHAR(50) NOT NULL DEFAULT '',
  Cdate  DATE        NULL,
  KEY (Sid)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

-- ---------------------------------------------------------------- purchase and stock-in

-- Purchase order lines with the header repeated on each line, as frmStockIn.showOrderData reads
-- them. Oid = Bill_PO + yyMM- + six digits. Oaddress 0 head office, 1 branch (Obranch_no).
-- Ovattype 0 = VAT included. Odiscount is per unit, Odis the order's discount amount.
CREATE TABLE IF NOT EXISTS orderlist (
  Oid          VARCHAR(20)  NOT NULL,
  Oorder_date  DATE         NULL,
  Ocontact     VARCHAR(255) NOT NULL DEFAULT '',
  Osend_date   DATE         NULL,
  Ocredit_day  INT          NOT NULL DEFAULT 0,
  Ocondition   VARCHAR(255) NOT NULL DEFAULT '',
  cid          VARCHAR(20)  NOT NULL DEFAULT '',
  Oaddress     CHAR(1)      NOT NULL DEFAULT '0',
  Obranch_no   VARCHAR(20)  NOT NULL DEFAULT '',
  Pcode        VARCHAR(50)  NOT NULL DEFAULT '',
  Oqty         DOUBLE       NOT NULL DEFAULT 0,
  Ounit        VARCHAR(50)  NOT NULL DEFAULT '',
  Ocost        DOUBLE       NOT NULL DEFAULT 0,
  Odiscount    DOUBLE       NOT NULL DEFAULT 0,
  Odis_rate    DOUBLE       NOT NULL DEFAULT 0,
  Odis_type    VARCHAR(10)  NOT NULL DEFAULT '',
  Odis         DOUBLE       NOT NULL DEFAULT 0,
  Ovattype     INT          NOT NULL DEFAULT 0,
  Ovat         DOUBLE       NOT NULL DEFAULT 0,
  KEY (Oid)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

-- Remarks of one purchase order (by analogy: remarksale).
CREATE TABLE IF NOT EXISTS remarkpo (
  Oid      VARCHAR(20)  NOT NULL,
  re_row1  VARCHAR(255) NOT NULL DEFAULT '',
  re_row2  VARCHAR(255) NOT NULL DEFAULT '',
  re_row3  VARCHAR(255) NOT NULL DEFAULT '',
  KEY (Oid)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

-- Stock-in receipt lines, laid out like orderlist. Rid = Bill_RP + yyMM- + six digits
-- (frmStockIn.run_id: MAX(RIGHT(Rid,6))); Rid, Rstock_date, Rsend_id, Rsend_date as DSSALE
-- dtDataStockIn names them; the rest (by analogy: orderlist, frmStockIn's fields TTI, Clot_id,
-- Luser and PO_ID).
CREATE TABLE IF NOT EXISTS orderrec (
  Rid          VARCHAR(20)  NOT NULL,
  Rstock_date  DATE         NULL,
  Rsend_id     VARCHAR(50)  NOT NULL DEFAULT '',
  Rsend_date   DATE         NULL,
  RTI          VARCHAR(50)  NOT NULL DEFAULT '',
  Oid          VARCHAR(20)  NOT NULL DEFAULT '',
  cid          VARCHAR(20)  NOT NULL DEFAULT '',
  Raddress     CHAR(1)      NOT NULL DEFAULT '0',
  Rbranch_no   VARCHAR(20)  NOT NULL DEFAULT '',
  Pcode        VARCHAR(50)  NOT NULL DEFAULT '',
  Plot_id      VARCHAR(10)  NOT NULL DEFAULT '',
  Rqty         DOUBLE       NOT NULL DEFAULT 0,
  Runit        VARCHAR(50)  NOT NULL DEFAULT '',
  Rcost        DOUBLE       NOT NULL DEFAULT 0,
  Rdiscount    DOUBLE       NOT NULL DEFAULT 0,
  Rdis_rate    DOUBLE       NOT NULL DEFAULT 0,
  Rdis_type    VARCHAR(10)  NOT NULL DEFAULT '',
  Rdis         DOUBLE       NOT NULL DEFAULT 0,
  Rvattype     INT          NOT NULL DEFAULT 0,
  Rvat         DOUBLE       NOT NULL DEFAULT 0,
  Raddby       VARCHAR(50)  NOT NULL DEFAULT '',
  KEY (Rid)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

-- Remarks of one stock-in receipt (by analogy: remarksale).
CREATE TABLE IF NOT EXISTS remarkrp (
  Rid      VARCHAR(20)  NOT NULL,
  re_row1  VARCHAR(255) NOT NULL DEFAULT '',
  re_row2  VARCHAR(255) NOT NULL DEFAULT '',
  re_row3  VARCHAR(255) NOT NULL DEFAULT '',
  KEY (Rid)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

-- ---------------------------------------------------------------- quotations

-- Remarks of one quotation (by analogy: remarksale).
CREATE TABLE IF NOT EXISTS remarkqu (
  qid      VARCHAR(20)  NOT NULL,
  re_row1  VARCHAR(255) NOT NULL DEFAULT '',
  re_row2  VARCHAR(255) NOT NULL DEFAULT '',
  re_row3  VARCHAR(255) NOT NULL DEFAULT '',
  KEY (qid)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;

-- Quotation lines (frmQU), laid out like orderlist with the header repeated on each line.
-- qid = Bill_QU + yyMM- + six digits; qid and qdate as DSSALE dtDataQU names them; the rest
-- from frmQU's fields and DSSALE dtQu (Ccontact, Cterm, Cdateterm, Ccondition, ...).
-- Lines come back in the order they were inserted.
CREATE TABLE IF NOT EXISTS quotation (
  qid         VARCHAR(20)  NOT NULL,
  qdate       DATE         NULL,
  cus_id      VARCHAR(20)  NOT NULL DEFAULT '',
  qcontact    VARCHAR(255) NOT NULL DEFAULT '',
  qterm       INT          NOT NULL DEFAULT 0,      -- days the prices hold (Tterm)
  qdateterm   DATE         NULL,                    -- last day they hold (dtpterm)
  qcondition  VARCHAR(255) NOT NULL DEFAULT '',
  qsale_name  VARCHAR(255) NOT NULL DEFAULT '',
  qstatus     VARCHAR(50)  NOT NULL DEFAULT '',
  Pcode       VARCHAR(50)  NOT NULL DEFAULT '',
  qqty        DOUBLE       NOT NULL DEFAULT 0,
  qunit       VARCHAR(50)  NOT NULL DEFAULT '',
  qprice      DOUBLE       NOT NULL DEFAULT 0,
  qdiscount   DOUBLE       NOT NULL DEFAULT 0,
  qdis_rate   DOUBLE       NOT NULL DEFAULT 0,
  qdis_type   VARCHAR(10)  NOT NULL DEFAULT '',
  qdis        DOUBLE       NOT NULL DEFAULT 0,
  qvattype    INT          NOT NULL DEFAULT 0,
  qvat        DOUBLE       NOT NULL DEFAULT 0,
  KEY (qid)
) ENGINE=InnoDB DEFAULT CHARSET=utf8;
