Partial Public Class DSSALE
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtPODataTable
        Inherits Global.System.Data.TypedTableBase(Of dtPORow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property shopNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshopName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property shopAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnshopAddress1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property shopAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnshopAddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property shopTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshopTel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property shopVatNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshopVatNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CcomnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCcomname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Caddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaddress1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Caddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CtelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCtel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CfaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCfax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CaddressHeadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaddressHead
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CaddressBranchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaddressBranch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CbranchNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCbranchNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CidBarcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCidBarcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Corder_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCorder_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CcontactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCcontact
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Csend_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCsend_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ccredit_dayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCcredit_day
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CconditionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCcondition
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
        Public ReadOnly Property CpronameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCproname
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
        Public ReadOnly Property Csum_rowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCsum_row
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cdis_rateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCdis_rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cdis_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCdis_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CdisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCdis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cvat_rateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCvat_rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CvatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCvat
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtPORow
            Get
                Return CType(Me.Rows(index),dtPORow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AdddtPORow(ByVal row As dtPORow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AdddtPORow( _
                    ByVal shopName As String,  _
                    ByVal shopAddress1 As String,  _
                    ByVal shopAddress2 As String,  _
                    ByVal shopTel As String,  _
                    ByVal shopVatNo As String,  _
                    ByVal Ccomname As String,  _
                    ByVal Caddress1 As String,  _
                    ByVal Caddress2 As String,  _
                    ByVal Ctel As String,  _
                    ByVal Cfax As String,  _
                    ByVal CaddressHead As String,  _
                    ByVal CaddressBranch As String,  _
                    ByVal CbranchNo As String,  _
                    ByVal Cid As String,  _
                    ByVal CidBarcode As String,  _
                    ByVal Corder_date As String,  _
                    ByVal Ccontact As String,  _
                    ByVal Csend_date As String,  _
                    ByVal Ccredit_day As String,  _
                    ByVal Ccondition As String,  _
                    ByVal Ccode As String,  _
                    ByVal Cproname As String,  _
                    ByVal Cqty As String,  _
                    ByVal Cunit As String,  _
                    ByVal Cprice As Double,  _
                    ByVal Cdiscount As Double,  _
                    ByVal Cpricesum As Double,  _
                    ByVal Sum_All_List As Double,  _
                    ByVal Csum_row As Double,  _
                    ByVal Cdis_rate As Double,  _
                    ByVal Cdis_type As String,  _
                    ByVal Cdis As Double,  _
                    ByVal Cvat_rate As Double,  _
                    ByVal Cvat As Double,  _
                    ByVal Ctotal As Double,  _
                    ByVal Cstringtotal As String,  _
                    ByVal Cremark1 As String,  _
                    ByVal Cremark2 As String,  _
                    ByVal Cremark3 As String,  _
                    ByVal LogoPath As String) As dtPORow
            Dim rowdtPORow As dtPORow = CType(Me.NewRow,dtPORow)
            Dim columnValuesArray() As Object = New Object() {shopName, shopAddress1, shopAddress2, shopTel, shopVatNo, Ccomname, Caddress1, Caddress2, Ctel, Cfax, CaddressHead, CaddressBranch, CbranchNo, Cid, CidBarcode, Corder_date, Ccontact, Csend_date, Ccredit_day, Ccondition, Ccode, Cproname, Cqty, Cunit, Cprice, Cdiscount, Cpricesum, Sum_All_List, Csum_row, Cdis_rate, Cdis_type, Cdis, Cvat_rate, Cvat, Ctotal, Cstringtotal, Cremark1, Cremark2, Cremark3, LogoPath}
            rowdtPORow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtPORow)
            Return rowdtPORow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtPODataTable = CType(MyBase.Clone,dtPODataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtPODataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnshopName = MyBase.Columns("shopName")
            Me.columnshopAddress1 = MyBase.Columns("shopAddress1")
            Me.columnshopAddress2 = MyBase.Columns("shopAddress2")
            Me.columnshopTel = MyBase.Columns("shopTel")
            Me.columnshopVatNo = MyBase.Columns("shopVatNo")
            Me.columnCcomname = MyBase.Columns("Ccomname")
            Me.columnCaddress1 = MyBase.Columns("Caddress1")
            Me.columnCaddress2 = MyBase.Columns("Caddress2")
            Me.columnCtel = MyBase.Columns("Ctel")
            Me.columnCfax = MyBase.Columns("Cfax")
            Me.columnCaddressHead = MyBase.Columns("CaddressHead")
            Me.columnCaddressBranch = MyBase.Columns("CaddressBranch")
            Me.columnCbranchNo = MyBase.Columns("CbranchNo")
            Me.columnCid = MyBase.Columns("Cid")
            Me.columnCidBarcode = MyBase.Columns("CidBarcode")
            Me.columnCorder_date = MyBase.Columns("Corder_date")
            Me.columnCcontact = MyBase.Columns("Ccontact")
            Me.columnCsend_date = MyBase.Columns("Csend_date")
            Me.columnCcredit_day = MyBase.Columns("Ccredit_day")
            Me.columnCcondition = MyBase.Columns("Ccondition")
            Me.columnCcode = MyBase.Columns("Ccode")
            Me.columnCproname = MyBase.Columns("Cproname")
            Me.columnCqty = MyBase.Columns("Cqty")
            Me.columnCunit = MyBase.Columns("Cunit")
            Me.columnCprice = MyBase.Columns("Cprice")
            Me.columnCdiscount = MyBase.Columns("Cdiscount")
            Me.columnCpricesum = MyBase.Columns("Cpricesum")
            Me.columnSum_All_List = MyBase.Columns("Sum_All_List")
            Me.columnCsum_row = MyBase.Columns("Csum_row")
            Me.columnCdis_rate = MyBase.Columns("Cdis_rate")
            Me.columnCdis_type = MyBase.Columns("Cdis_type")
            Me.columnCdis = MyBase.Columns("Cdis")
            Me.columnCvat_rate = MyBase.Columns("Cvat_rate")
            Me.columnCvat = MyBase.Columns("Cvat")
            Me.columnCtotal = MyBase.Columns("Ctotal")
            Me.columnCstringtotal = MyBase.Columns("Cstringtotal")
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
            Me.columnCcomname = New Global.System.Data.DataColumn("Ccomname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCcomname)
            Me.columnCaddress1 = New Global.System.Data.DataColumn("Caddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaddress1)
            Me.columnCaddress2 = New Global.System.Data.DataColumn("Caddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaddress2)
            Me.columnCtel = New Global.System.Data.DataColumn("Ctel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCtel)
            Me.columnCfax = New Global.System.Data.DataColumn("Cfax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCfax)
            Me.columnCaddressHead = New Global.System.Data.DataColumn("CaddressHead", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaddressHead)
            Me.columnCaddressBranch = New Global.System.Data.DataColumn("CaddressBranch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaddressBranch)
            Me.columnCbranchNo = New Global.System.Data.DataColumn("CbranchNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCbranchNo)
            Me.columnCid = New Global.System.Data.DataColumn("Cid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCid)
            Me.columnCidBarcode = New Global.System.Data.DataColumn("CidBarcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCidBarcode)
            Me.columnCorder_date = New Global.System.Data.DataColumn("Corder_date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorder_date)
            Me.columnCcontact = New Global.System.Data.DataColumn("Ccontact", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCcontact)
            Me.columnCsend_date = New Global.System.Data.DataColumn("Csend_date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCsend_date)
            Me.columnCcredit_day = New Global.System.Data.DataColumn("Ccredit_day", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCcredit_day)
            Me.columnCcondition = New Global.System.Data.DataColumn("Ccondition", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCcondition)
            Me.columnCcode = New Global.System.Data.DataColumn("Ccode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCcode)
            Me.columnCproname = New Global.System.Data.DataColumn("Cproname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCproname)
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
            Me.columnCsum_row = New Global.System.Data.DataColumn("Csum_row", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCsum_row)
            Me.columnCdis_rate = New Global.System.Data.DataColumn("Cdis_rate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCdis_rate)
            Me.columnCdis_type = New Global.System.Data.DataColumn("Cdis_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCdis_type)
            Me.columnCdis = New Global.System.Data.DataColumn("Cdis", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCdis)
            Me.columnCvat_rate = New Global.System.Data.DataColumn("Cvat_rate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCvat_rate)
            Me.columnCvat = New Global.System.Data.DataColumn("Cvat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCvat)
            Me.columnCtotal = New Global.System.Data.DataColumn("Ctotal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCtotal)
            Me.columnCstringtotal = New Global.System.Data.DataColumn("Cstringtotal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCstringtotal)
            Me.columnCremark1 = New Global.System.Data.DataColumn("Cremark1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCremark1)
            Me.columnCremark2 = New Global.System.Data.DataColumn("Cremark2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCremark2)
            Me.columnCremark3 = New Global.System.Data.DataColumn("Cremark3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCremark3)
            Me.columnLogoPath = New Global.System.Data.DataColumn("LogoPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogoPath)
            Me.columnCcomname.Caption = "Ccusname"
            Me.columnCorder_date.Caption = "Cdate"
            Me.columnCcontact.Caption = "Cterm"
            Me.columnCsend_date.Caption = "Cdateterm"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewdtPORow() As dtPORow
            Return CType(Me.NewRow,dtPORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtPORow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtPORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dtPORowChangedEvent) Is Nothing) Then
                RaiseEvent dtPORowChanged(Me, New dtPORowChangeEvent(CType(e.Row,dtPORow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
