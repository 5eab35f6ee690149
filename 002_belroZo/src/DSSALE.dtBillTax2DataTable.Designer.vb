Option Strict Off
Option Explicit On

Partial Public Class DSSALE
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtBillTax2DataTable
        Inherits Global.System.Data.TypedTableBase(Of dtBillTax2Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CcashCreditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCcashCredit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CdueDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCdueDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CqtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCqty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CunitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCunit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CpriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCprice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CdiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCdiscount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CpricesumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCpricesum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sum_All_ListColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum_All_List
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tsum_rowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsum_row
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tdis_rateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTdis_rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dis_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndis_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TdisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTdis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tvat_rateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTvat_rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TvatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTvat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CtotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCtotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CstringtotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCstringtotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CuserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cremark1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCremark1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cremark2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCremark2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cremark3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCremark3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LogoPathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogoPath
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtBillTax2Row
            Get
                Return CType(Me.Rows(index),dtBillTax2Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtBillTax2RowChanging As dtBillTax2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtBillTax2RowChanged As dtBillTax2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtBillTax2RowDeleting As dtBillTax2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtBillTax2RowDeleted As dtBillTax2RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AdddtBillTax2Row(ByVal row As dtBillTax2Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AdddtBillTax2Row( _
                    ByVal shopName As String,  _
                    ByVal shopAddress1 As String,  _
                    ByVal shopAddress2 As String,  _
                    ByVal shopTel As String,  _
                    ByVal shopVatNo As String,  _
                    ByVal Cheadbill As String,  _
                    ByVal Ccusname As String,  _
                    ByVal Caddress1 As String,  _
                    ByVal Caddress2 As String,  _
                    ByVal Ctel As String,  _
                    ByVal CaddressHead As String,  _
                    ByVal CaddressBranch As String,  _
                    ByVal CbranchNo As String,  _
                    ByVal CtaxNo As String,  _
                    ByVal CTIV As String,  _
                    ByVal CTTI As String,  _
                    ByVal CTaxDate As String,  _
                    ByVal CcashCredit As String,  _
                    ByVal CdueDate As String,  _
                    ByVal Ccode As String,  _
                    ByVal Cname As String,  _
                    ByVal Cqty As String,  _
                    ByVal Cunit As String,  _
                    ByVal Cprice As Double,  _
                    ByVal Cdiscount As Double,  _
                    ByVal Cpricesum As Double,  _
                    ByVal Sum_All_List As Double,  _
                    ByVal Tsum_row As Double,  _
                    ByVal Tdis_rate As Double,  _
                    ByVal dis_type As String,  _
                    ByVal Tdis As Double,  _
                    ByVal Tvat_rate As Double,  _
                    ByVal Tvat As Double,  _
                    ByVal Ctotal As Double,  _
                    ByVal Cstringtotal As String,  _
                    ByVal Cuser As String,  _
                    ByVal Cremark1 As String,  _
                    ByVal Cremark2 As String,  _
                    ByVal Cremark3 As String,  _
                    ByVal LogoPath As String) As dtBillTax2Row
            Dim rowdtBillTax2Row As dtBillTax2Row = CType(Me.NewRow,dtBillTax2Row)
            Dim columnValuesArray() As Object = New Object() {shopName, shopAddress1, shopAddress2, shopTel, shopVatNo, Cheadbill, Ccusname, Caddress1, Caddress2, Ctel, CaddressHead, CaddressBranch, CbranchNo, CtaxNo, CTIV, CTTI, CTaxDate, CcashCredit, CdueDate, Ccode, Cname, Cqty, Cunit, Cprice, Cdiscount, Cpricesum, Sum_All_List, Tsum_row, Tdis_rate, dis_type, Tdis, Tvat_rate, Tvat, Ctotal, Cstringtotal, Cuser, Cremark1, Cremark2, Cremark3, LogoPath}
            rowdtBillTax2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtBillTax2Row)
            Return rowdtBillTax2Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtBillTax2DataTable = CType(MyBase.Clone,dtBillTax2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtBillTax2DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnshopName = MyBase.Columns("shopName")
            Me.columnshopAddress1 = MyBase.Columns("shopAddress1")
            Me.columnshopAddress2 = MyBase.Columns("shopAddress2")
            Me.columnshopTel = MyBase.Columns("shopTel")
            Me.columnshopVatNo = MyBase.Columns("shopVatNo")
            Me.columnCheadbill = MyBase.Columns("Cheadbill")
            Me.columnCcusname = MyBase.Columns("Ccusname")
            Me.columnCaddress1 = MyBase.Columns("Caddress1")
            Me.columnCaddress2 = MyBase.Columns("Caddress2")
            Me.columnCtel = MyBase.Columns("Ctel")
            Me.columnCaddressHead = MyBase.Columns("CaddressHead")
            Me.columnCaddressBranch = MyBase.Columns("CaddressBranch")
            Me.columnCbranchNo = MyBase.Columns("CbranchNo")
            Me.columnCtaxNo = MyBase.Columns("CtaxNo")
            Me.columnCTIV = MyBase.Columns("CTIV")
            Me.columnCTTI = MyBase.Columns("CTTI")
            Me.columnCTaxDate = MyBase.Columns("CTaxDate")
            Me.columnCcashCredit = MyBase.Columns("CcashCredit")
            Me.columnCdueDate = MyBase.Columns("CdueDate")
            Me.columnCcode = MyBase.Columns("Ccode")
            Me.columnCname = MyBase.Columns("Cname")
            Me.columnCqty = MyBase.Columns("Cqty")
            Me.columnCunit = MyBase.Columns("Cunit")
            Me.columnCprice = MyBase.Columns("Cprice")
            Me.columnCdiscount = MyBase.Columns("Cdiscount")
            Me.columnCpricesum = MyBase.Columns("Cpricesum")
            Me.columnSum_All_List = MyBase.Columns("Sum_All_List")
            Me.columnTsum_row = MyBase.Columns("Tsum_row")
            Me.columnTdis_rate = MyBase.Columns("Tdis_rate")
            Me.columndis_type = MyBase.Columns("dis_type")
            Me.columnTdis = MyBase.Columns("Tdis")
            Me.columnTvat_rate = MyBase.Columns("Tvat_rate")
            Me.columnTvat = MyBase.Columns("Tvat")
            Me.columnCtotal = MyBase.Columns("Ctotal")
            Me.columnCstringtotal = MyBase.Columns("Cstringtotal")
            Me.columnCuser = MyBase.Columns("Cuser")
            Me.columnCremark1 = MyBase.Columns("Cremark1")
            Me.columnCremark2 = MyBase.Columns("Cremark2")
            Me.columnCremark3 = MyBase.Columns("Cremark3")
            Me.columnLogoPath = MyBase.Columns("LogoPath")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnshopName = New Global.System.Data.DataColumn("shopName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshopName)
            Me.columnshopAddress1 = New Global.System.Data.DataColumn("shopAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshopAddress1)
            Me.columnshopAddress2 = New Global.System.Data.DataColumn("shopAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshopAddress2)
            Me.columnshopTel = New Global.System.Data.DataColumn("shopTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshopTel)
            Me.columnshopVatNo = New Global.System.Data.DataColumn("shopVatNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshopVatNo)
            Me.columnCheadbill = New Global.System.Data.DataColumn("Cheadbill", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheadbill)
            Me.columnCcusname = New Global.System.Data.DataColumn("Ccusname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCcusname)
            Me.columnCaddress1 = New Global.System.Data.DataColumn("Caddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaddress1)
            Me.columnCaddress2 = New Global.System.Data.DataColumn("Caddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaddress2)
            Me.columnCtel = New Global.System.Data.DataColumn("Ctel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCtel)
            Me.columnCaddressHead = New Global.System.Data.DataColumn("CaddressHead", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaddressHead)
            Me.columnCaddressBranch = New Global.System.Data.DataColumn("CaddressBranch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaddressBranch)
            Me.columnCbranchNo = New Global.System.Data.DataColumn("CbranchNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCbranchNo)
            Me.columnCtaxNo = New Global.System.Data.DataColumn("CtaxNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCtaxNo)
            Me.columnCTIV = New Global.System.Data.DataColumn("CTIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCTIV)
            Me.columnCTTI = New Global.System.Data.DataColumn("CTTI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCTTI)
            Me.columnCTaxDate = New Global.System.Data.DataColumn("CTaxDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCTaxDate)
            Me.columnCcashCredit = New Global.System.Data.DataColumn("CcashCredit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCcashCredit)
            Me.columnCdueDate = New Global.System.Data.DataColumn("CdueDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCdueDate)
            Me.columnCcode = New Global.System.Data.DataColumn("Ccode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCcode)
            Me.columnCname = New Global.System.Data.DataColumn("Cname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCname)
            Me.columnCqty = New Global.System.Data.DataColumn("Cqty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCqty)
            Me.columnCunit = New Global.System.Data.DataColumn("Cunit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCunit)
            Me.columnCprice = New Global.System.Data.DataColumn("Cprice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCprice)
            Me.columnCdiscount = New Global.System.Data.DataColumn("Cdiscount", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCdiscount)
            Me.columnCpricesum = New Global.System.Data.DataColumn("Cpricesum", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCpricesum)
            Me.columnSum_All_List = New Global.System.Data.DataColumn("Sum_All_List", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum_All_List)
            Me.columnTsum_row = New Global.System.Data.DataColumn("Tsum_row", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsum_row)
            Me.columnTdis_rate = New Global.System.Data.DataColumn("Tdis_rate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTdis_rate)
            Me.columndis_type = New Global.System.Data.DataColumn("dis_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndis_type)
            Me.columnTdis = New Global.System.Data.DataColumn("Tdis", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTdis)
            Me.columnTvat_rate = New Global.System.Data.DataColumn("Tvat_rate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTvat_rate)
            Me.columnTvat = New Global.System.Data.DataColumn("Tvat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTvat)
            Me.columnCtotal = New Global.System.Data.DataColumn("Ctotal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCtotal)
            Me.columnCstringtotal = New Global.System.Data.DataColumn("Cstringtotal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCstringtotal)
            Me.columnCuser = New Global.System.Data.DataColumn("Cuser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuser)
            Me.columnCremark1 = New Global.System.Data.DataColumn("Cremark1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCremark1)
            Me.columnCremark2 = New Global.System.Data.DataColumn("Cremark2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCremark2)
            Me.columnCremark3 = New Global.System.Data.DataColumn("Cremark3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCremark3)
            Me.columnLogoPath = New Global.System.Data.DataColumn("LogoPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogoPath)
            Me.columnCname.Caption = "Cqty"
            Me.columnCqty.Caption = "Cprice"
            Me.columnCprice.Caption = "Cdiscount"
            Me.columnCdiscount.Caption = "Cpricesum"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewdtBillTax2Row() As dtBillTax2Row
            Return CType(Me.NewRow,dtBillTax2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtBillTax2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtBillTax2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent dtBillTax2RowChanged(Me, New dtBillTax2RowChangeEvent(CType(e.Row,dtBillTax2Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent dtBillTax2RowChanging(Me, New dtBillTax2RowChangeEvent(CType(e.Row,dtBillTax2Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent dtBillTax2RowDeleted(Me, New dtBillTax2RowChangeEvent(CType(e.Row,dtBillTax2Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent dtBillTax2RowDeleting(Me, New dtBillTax2RowChangeEvent(CType(e.Row,dtBillTax2Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovedtBillTax2Row(ByVal row As dtBillTax2Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
