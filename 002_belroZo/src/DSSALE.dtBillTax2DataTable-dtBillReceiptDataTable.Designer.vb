Option Strict Off
Option Explicit On

Partial Public Class DSSALE
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtBillTax2DataTable
        Inherits Global.System.Data.TypedTableBase(Of dtBillTax2Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DSSALE = New DSSALE()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "dtBillTax2DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtBillReceiptDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtBillReceiptRow)
        
        Private columnshopName As Global.System.Data.DataColumn
        
        Private columnshopAddress1 As Global.System.Data.DataColumn
        
        Private columnshopAddress2 As Global.System.Data.DataColumn
        
        Private columnshopTel As Global.System.Data.DataColumn
        
        Private columnshopVatNo As Global.System.Data.DataColumn
        
        Private columnCheadbill As Global.System.Data.DataColumn
        
        Private columnCcusname As Global.System.Data.DataColumn
        
        Private columnCaddress1 As Global.System.Data.DataColumn
        
        Private columnCaddress2 As Global.System.Data.DataColumn
        
        Private columnCtel As Global.System.Data.DataColumn
        
        Private columnCID As Global.System.Data.DataColumn
        
        Private columnCTIV As Global.System.Data.DataColumn
        
        Private columnCdate As Global.System.Data.DataColumn
        
        Private columnCcode As Global.System.Data.DataColumn
        
        Private columnCname As Global.System.Data.DataColumn
        
        Private columnCqty As Global.System.Data.DataColumn
        
        Private columnCunit As Global.System.Data.DataColumn
        
        Private columnCprice As Global.System.Data.DataColumn
        
        Private columnCdiscount As Global.System.Data.DataColumn
        
        Private columnCpricesum As Global.System.Data.DataColumn
        
        Private columnSum_All_List As Global.System.Data.DataColumn
        
        Private columnTsum_row As Global.System.Data.DataColumn
        
        Private columnTdis_rate As Global.System.Data.DataColumn
        
        Private columndis_type As Global.System.Data.DataColumn
        
        Private columnTdis As Global.System.Data.DataColumn
        
        Private columnTvat_rate As Global.System.Data.DataColumn
        
        Private columnTvat As Global.System.Data.DataColumn
        
        Private columnCtotal As Global.System.Data.DataColumn
        
        Private columnCstringtotal As Global.System.Data.DataColumn
        
        Private columnCuser As Global.System.Data.DataColumn
        
        Private columnCremark1 As Global.System.Data.DataColumn
        
        Private columnCremark2 As Global.System.Data.DataColumn
        
        Private columnCremark3 As Global.System.Data.DataColumn
        
        Private columnLogoPath As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtBillReceipt"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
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
        Public ReadOnly Property CheadbillColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheadbill
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CcusnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCcusname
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
        Public ReadOnly Property CIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CTIVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCTIV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCdate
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtBillReceiptRow
            Get
                Return CType(Me.Rows(index),dtBillReceiptRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtBillReceiptRowChanging As dtBillReceiptRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtBillReceiptRowChanged As dtBillReceiptRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtBillReceiptRowDeleting As dtBillReceiptRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtBillReceiptRowDeleted As dtBillReceiptRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AdddtBillReceiptRow(ByVal row As dtBillReceiptRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AdddtBillReceiptRow(ByVal shopName As String, ByVal shopAddress1 As String, ByVal shopAddress2 As String, ByVal shopTel As String, ByVal shopVatNo As String, ByVal Cheadbill As String, ByVal Ccusname As String, ByVal Caddress1 As String, ByVal Caddress2 As String, ByVal Ctel As String, ByVal CID As String, ByVal CTIV As String, ByVal _Cdate As String, ByVal Ccode As String, ByVal Cname As String, ByVal Cqty As String, ByVal Cunit As String, ByVal Cprice As Double, ByVal Cdiscount As Double, ByVal Cpricesum As Double, ByVal Sum_All_List As Double, ByVal Tsum_row As Double, ByVal Tdis_rate As Double, ByVal dis_type As String, ByVal Tdis As Double, ByVal Tvat_rate As Double, ByVal Tvat As Double, ByVal Ctotal As Double, ByVal Cstringtotal As String, ByVal Cuser As String, ByVal Cremark1 As String, ByVal Cremark2 As String, ByVal Cremark3 As String, ByVal LogoPath As String) As dtBillReceiptRow
            Dim rowdtBillReceiptRow As dtBillReceiptRow = CType(Me.NewRow,dtBillReceiptRow)
            Dim columnValuesArray() As Object = New Object() {shopName, shopAddress1, shopAddress2, shopTel, shopVatNo, Cheadbill, Ccusname, Caddress1, Caddress2, Ctel, CID, CTIV, _Cdate, Ccode, Cname, Cqty, Cunit, Cprice, Cdiscount, Cpricesum, Sum_All_List, Tsum_row, Tdis_rate, dis_type, Tdis, Tvat_rate, Tvat, Ctotal, Cstringtotal, Cuser, Cremark1, Cremark2, Cremark3, LogoPath}
            rowdtBillReceiptRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtBillReceiptRow)
            Return rowdtBillReceiptRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtBillReceiptDataTable = CType(MyBase.Clone,dtBillReceiptDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtBillReceiptDataTable()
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
            Me.columnCID = MyBase.Columns("CID")
            Me.columnCTIV = MyBase.Columns("CTIV")
            Me.columnCdate = MyBase.Columns("Cdate")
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
        
    End Class
    
End Class
