Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DSSALE"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DSSALE
    Inherits Global.System.Data.DataSet
    
    Private tabledtProduct As dtProductDataTable
    
    Private tabledtBarcode2 As dtBarcode2DataTable
    
    Private tabledtDataSaleList As dtDataSaleListDataTable
    
    Private tabledtQu As dtQuDataTable
    
    Private tabledtDatashop As dtDatashopDataTable
    
    Private tabledtPO As dtPODataTable
    
    Private tabledtINVbill As dtINVbillDataTable
    
    Private tabledtStockIn As dtStockInDataTable
    
    Private tabledtPayment As dtPaymentDataTable
    
    Private tabledtDataCredit As dtDataCreditDataTable
    
    Private tabledtDataPO As dtDataPODataTable
    
    Private tabledtDataStockIn As dtDataStockInDataTable
    
    Private tabledtDataPayCheque As dtDataPayChequeDataTable
    
    Private tabledtDataReturn As dtDataReturnDataTable
    
    Private tabledtDataCancel As dtDataCancelDataTable
    
    Private tabledtDataStockLog As dtDataStockLogDataTable
    
    Private tabledtDataQU As dtDataQUDataTable
    
    Private tabledtDataINVbill As dtDataINVbillDataTable
    
    Private tabledtDataSummary As dtDataSummaryDataTable
    
    Private tabledtDataBestSale1 As dtDataBestSale1DataTable
    
    Private tabledtDataBestSale23 As dtDataBestSale23DataTable
    
    Private tabledtDataTaxInv As dtDataTaxInvDataTable
    
    Private tabledtDataSale As dtDataSaleDataTable
    
    Private tabledtDataCustomer As dtDataCustomerDataTable
    
    Private tabledtDataCompany As dtDataCompanyDataTable
    
    Private tabledtBillTax2 As dtBillTax2DataTable
    
    Private tabledtBillReceipt As dtBillReceiptDataTable
    
    Private tabledtBillTax1 As dtBillTax1DataTable
    
    Private tabledtBillSend As dtBillSendDataTable
    
    Private tabledtProductType As dtProductTypeDataTable
    
    Private tabledtBarcode3 As dtBarcode3DataTable
    
    Private tabledtSlip58 As dtSlip58DataTable
    
    Private tabledtDataSN As dtDataSNDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("dtProduct")) Is Nothing) Then
                MyBase.Tables.Add(New dtProductDataTable(ds.Tables("dtProduct")))
            End If
            If (Not (ds.Tables("dtBarcode2")) Is Nothing) Then
                MyBase.Tables.Add(New dtBarcode2DataTable(ds.Tables("dtBarcode2")))
            End If
            If (Not (ds.Tables("dtDataSaleList")) Is Nothing) Then
                MyBase.Tables.Add(New dtDataSaleListDataTable(ds.Tables("dtDataSaleList")))
            End If
            If (Not (ds.Tables("dtQu")) Is Nothing) Then
                MyBase.Tables.Add(New dtQuDataTable(ds.Tables("dtQu")))
            End If
            If (Not (ds.Tables("dtDatashop")) Is Nothing) Then
                MyBase.Tables.Add(New dtDatashopDataTable(ds.Tables("dtDatashop")))
            End If
            If (Not (ds.Tables("dtPO")) Is Nothing) Then
                MyBase.Tables.Add(New dtPODataTable(ds.Tables("dtPO")))
            End If
            If (Not (ds.Tables("dtINVbill")) Is Nothing) Then
                MyBase.Tables.Add(New dtINVbillDataTable(ds.Tables("dtINVbill")))
            End If
            If (Not (ds.Tables("dtStockIn")) Is Nothing) Then
                MyBase.Tables.Add(New dtStockInDataTable(ds.Tables("dtStockIn")))
            End If
            If (Not (ds.Tables("dtPayment")) Is Nothing) Then
                MyBase.Tables.Add(New dtPaymentDataTable(ds.Tables("dtPayment")))
            End If
            If (Not (ds.Tables("dtDataCredit")) Is Nothing) Then
                MyBase.Tables.Add(New dtDataCreditDataTable(ds.Tables("dtDataCredit")))
            End If
            If (Not (ds.Tables("dtDataPO")) Is Nothing) Then
                MyBase.Tables.Add(New dtDataPODataTable(ds.Tables("dtDataPO")))
            End If
            If (Not (ds.Tables("dtDataStockIn")) Is Nothing) Then
                MyBase.Tables.Add(New dtDataStockInDataTable(ds.Tables("dtDataStockIn")))
            End If
            If (Not (ds.Tables("dtDataPayCheque")) Is Nothing) Then
                MyBase.Tables.Add(New dtDataPayChequeDataTable(ds.Tables("dtDataPayCheque")))
            End If
            If (Not (ds.Tables("dtDataReturn")) Is Nothing) Then
                MyBase.Tables.Add(New dtDataReturnDataTable(ds.Tables("dtDataReturn")))
            End If
            If (Not (ds.Tables("dtDataCancel")) Is Nothing) Then
                MyBase.Tables.Add(New dtDataCancelDataTable(ds.Tables("dtDataCancel")))
            End If
            If (Not (ds.Tables("dtDataStockLog")) Is Nothing) Then
                MyBase.Tables.Add(New dtDataStockLogDataTable(ds.Tables("dtDataStockLog")))
            End If
            If (Not (ds.Tables("dtDataQU")) Is Nothing) Then
                MyBase.Tables.Add(New dtDataQUDataTable(ds.Tables("dtDataQU")))
            End If
            If (Not (ds.Tables("dtDataINVbill")) Is Nothing) Then
                MyBase.Tables.Add(New dtDataINVbillDataTable(ds.Tables("dtDataINVbill")))
            End If
            If (Not (ds.Tables("dtDataSummary")) Is Nothing) Then
                MyBase.Tables.Add(New dtDataSummaryDataTable(ds.Tables("dtDataSummary")))
            End If
            If (Not (ds.Tables("dtDataBestSale1")) Is Nothing) Then
                MyBase.Tables.Add(New dtDataBestSale1DataTable(ds.Tables("dtDataBestSale1")))
            End If
            If (Not (ds.Tables("dtDataBestSale23")) Is Nothing) Then
                MyBase.Tables.Add(New dtDataBestSale23DataTable(ds.Tables("dtDataBestSale23")))
            End If
            If (Not (ds.Tables("dtDataTaxInv")) Is Nothing) Then
                MyBase.Tables.Add(New dtDataTaxInvDataTable(ds.Tables("dtDataTaxInv")))
            End If
            If (Not (ds.Tables("dtDataSale")) Is Nothing) Then
                MyBase.Tables.Add(New dtDataSaleDataTable(ds.Tables("dtDataSale")))
            End If
            If (Not (ds.Tables("dtDataCustomer")) Is Nothing) Then
                MyBase.Tables.Add(New dtDataCustomerDataTable(ds.Tables("dtDataCustomer")))
            End If
            If (Not (ds.Tables("dtDataCompany")) Is Nothing) Then
                MyBase.Tables.Add(New dtDataCompanyDataTable(ds.Tables("dtDataCompany")))
            End If
            If (Not (ds.Tables("dtBillTax2")) Is Nothing) Then
                MyBase.Tables.Add(New dtBillTax2DataTable(ds.Tables("dtBillTax2")))
            End If
            If (Not (ds.Tables("dtBillReceipt")) Is Nothing) Then
                MyBase.Tables.Add(New dtBillReceiptDataTable(ds.Tables("dtBillReceipt")))
            End If
            If (Not (ds.Tables("dtBillTax1")) Is Nothing) Then
                MyBase.Tables.Add(New dtBillTax1DataTable(ds.Tables("dtBillTax1")))
            End If
            If (Not (ds.Tables("dtBillSend")) Is Nothing) Then
                MyBase.Tables.Add(New dtBillSendDataTable(ds.Tables("dtBillSend")))
            End If
            If (Not (ds.Tables("dtProductType")) Is Nothing) Then
                MyBase.Tables.Add(New dtProductTypeDataTable(ds.Tables("dtProductType")))
            End If
            If (Not (ds.Tables("dtBarcode3")) Is Nothing) Then
                MyBase.Tables.Add(New dtBarcode3DataTable(ds.Tables("dtBarcode3")))
            End If
            If (Not (ds.Tables("dtSlip58")) Is Nothing) Then
                MyBase.Tables.Add(New dtSlip58DataTable(ds.Tables("dtSlip58")))
            End If
            If (Not (ds.Tables("dtDataSN")) Is Nothing) Then
                MyBase.Tables.Add(New dtDataSNDataTable(ds.Tables("dtDataSN")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtProduct() As dtProductDataTable
        Get
            Return Me.tabledtProduct
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtBarcode2() As dtBarcode2DataTable
        Get
            Return Me.tabledtBarcode2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDataSaleList() As dtDataSaleListDataTable
        Get
            Return Me.tabledtDataSaleList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtQu() As dtQuDataTable
        Get
            Return Me.tabledtQu
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDatashop() As dtDatashopDataTable
        Get
            Return Me.tabledtDatashop
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtPO() As dtPODataTable
        Get
            Return Me.tabledtPO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtINVbill() As dtINVbillDataTable
        Get
            Return Me.tabledtINVbill
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtStockIn() As dtStockInDataTable
        Get
            Return Me.tabledtStockIn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtPayment() As dtPaymentDataTable
        Get
            Return Me.tabledtPayment
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDataCredit() As dtDataCreditDataTable
        Get
            Return Me.tabledtDataCredit
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDataPO() As dtDataPODataTable
        Get
            Return Me.tabledtDataPO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDataStockIn() As dtDataStockInDataTable
        Get
            Return Me.tabledtDataStockIn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDataPayCheque() As dtDataPayChequeDataTable
        Get
            Return Me.tabledtDataPayCheque
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDataReturn() As dtDataReturnDataTable
        Get
            Return Me.tabledtDataReturn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDataCancel() As dtDataCancelDataTable
        Get
            Return Me.tabledtDataCancel
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDataStockLog() As dtDataStockLogDataTable
        Get
            Return Me.tabledtDataStockLog
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDataQU() As dtDataQUDataTable
        Get
            Return Me.tabledtDataQU
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDataINVbill() As dtDataINVbillDataTable
        Get
            Return Me.tabledtDataINVbill
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDataSummary() As dtDataSummaryDataTable
        Get
            Return Me.tabledtDataSummary
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDataBestSale1() As dtDataBestSale1DataTable
        Get
            Return Me.tabledtDataBestSale1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDataBestSale23() As dtDataBestSale23DataTable
        Get
            Return Me.tabledtDataBestSale23
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDataTaxInv() As dtDataTaxInvDataTable
        Get
            Return Me.tabledtDataTaxInv
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDataSale() As dtDataSaleDataTable
        Get
            Return Me.tabledtDataSale
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDataCustomer() As dtDataCustomerDataTable
        Get
            Return Me.tabledtDataCustomer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDataCompany() As dtDataCompanyDataTable
        Get
            Return Me.tabledtDataCompany
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtBillTax2() As dtBillTax2DataTable
        Get
            Return Me.tabledtBillTax2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtBillReceipt() As dtBillReceiptDataTable
        Get
            Return Me.tabledtBillReceipt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtBillTax1() As dtBillTax1DataTable
        Get
            Return Me.tabledtBillTax1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtBillSend() As dtBillSendDataTable
        Get
            Return Me.tabledtBillSend
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtProductType() As dtProductTypeDataTable
        Get
            Return Me.tabledtProductType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtBarcode3() As dtBarcode3DataTable
        Get
            Return Me.tabledtBarcode3
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtSlip58() As dtSlip58DataTable
        Get
            Return Me.tabledtSlip58
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDataSN() As dtDataSNDataTable
        Get
            Return Me.tabledtDataSN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DSSALE = CType(MyBase.Clone,DSSALE)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("dtProduct")) Is Nothing) Then
                MyBase.Tables.Add(New dtProductDataTable(ds.Tables("dtProduct")))
            End If
            If (Not (ds.Tables("dtBarcode2")) Is Nothing) Then
                MyBase.Tables.Add(New dtBarcode2DataTable(ds.Tables("dtBarcode2")))
            End If
            If (Not (ds.Tables("dtDataSaleList")) Is Nothing) Then
                MyBase.Tables.Add(New dtDataSaleListDataTable(ds.Tables("dtDataSaleList")))
            End If
            If (Not (ds.Tables("dtQu")) Is Nothing) Then
                MyBase.Tables.Add(New dtQuDataTable(ds.Tables("dtQu")))
            End If
            If (Not (ds.Tables("dtDatashop")) Is Nothing) Then
                MyBase.Tables.Add(New dtDatashopDataTable(ds.Tables("dtDatashop")))
            End If
            If (Not (ds.Tables("dtPO")) Is Nothing) Then
                MyBase.Tables.Add(New dtPODataTable(ds.Tables("dtPO")))
            End If
            If (Not (ds.Tables("dtINVbill")) Is Nothing) Then
                MyBase.Tables.Add(New dtINVbillDataTable(ds.Tables("dtINVbill")))
            End If
            If (Not (ds.Tables("dtStockIn")) Is Nothing) Then
                MyBase.Tables.Add(New dtStockInDataTable(ds.Tables("dtStockIn")))
            End If
            If (Not (ds.Tables("dtPayment")) Is Nothing) Then
                MyBase.Tables.Add(New dtPaymentDataTable(ds.Tables("dtPayment")))
            End If
            If (Not (ds.Tables("dtDataCredit")) Is Nothing) Then
                MyBase.Tables.Add(New dtDataCreditDataTable(ds.Tables("dtDataCredit")))
            End If
            If (Not (ds.Tables("dtDataPO")) Is Nothing) Then
                MyBase.Tables.Add(New dtDataPODataTable(ds.Tables("dtDataPO")))
            End If
            If (Not (ds.Tables("dtDataStockIn")) Is Nothing) Then
                MyBase.Tables.Add(New dtDataStockInDataTable(ds.Tables("dtDataStockIn")))
            End If
            If (Not (ds.Tables("dtDataPayCheque")) Is Nothing) Then
                MyBase.Tables.Add(New dtDataPayChequeDataTable(ds.Tables("dtDataPayCheque")))
            End If
            If (Not (ds.Tables("dtDataReturn")) Is Nothing) Then
                MyBase.Tables.Add(New dtDataReturnDataTable(ds.Tables("dtDataReturn")))
            End If
            If (Not (ds.Tables("dtDataCancel")) Is Nothing) Then
                MyBase.Tables.Add(New dtDataCancelDataTable(ds.Tables("dtDataCancel")))
            End If
            If (Not (ds.Tables("dtDataStockLog")) Is Nothing) Then
                MyBase.Tables.Add(New dtDataStockLogDataTable(ds.Tables("dtDataStockLog")))
            End If
            If (Not (ds.Tables("dtDataQU")) Is Nothing) Then
                MyBase.Tables.Add(New dtDataQUDataTable(ds.Tables("dtDataQU")))
            End If
            If (Not (ds.Tables("dtDataINVbill")) Is Nothing) Then
                MyBase.Tables.Add(New dtDataINVbillDataTable(ds.Tables("dtDataINVbill")))
            End If
            If (Not (ds.Tables("dtDataSummary")) Is Nothing) Then
                MyBase.Tables.Add(New dtDataSummaryDataTable(ds.Tables("dtDataSummary")))
            End If
            If (Not (ds.Tables("dtDataBestSale1")) Is Nothing) Then
                MyBase.Tables.Add(New dtDataBestSale1DataTable(ds.Tables("dtDataBestSale1")))
            End If
            If (Not (ds.Tables("dtDataBestSale23")) Is Nothing) Then
                MyBase.Tables.Add(New dtDataBestSale23DataTable(ds.Tables("dtDataBestSale23")))
            End If
            If (Not (ds.Tables("dtDataTaxInv")) Is Nothing) Then
                MyBase.Tables.Add(New dtDataTaxInvDataTable(ds.Tables("dtDataTaxInv")))
            End If
            If (Not (ds.Tables("dtDataSale")) Is Nothing) Then
                MyBase.Tables.Add(New dtDataSaleDataTable(ds.Tables("dtDataSale")))
            End If
            If (Not (ds.Tables("dtDataCustomer")) Is Nothing) Then
                MyBase.Tables.Add(New dtDataCustomerDataTable(ds.Tables("dtDataCustomer")))
            End If
            If (Not (ds.Tables("dtDataCompany")) Is Nothing) Then
                MyBase.Tables.Add(New dtDataCompanyDataTable(ds.Tables("dtDataCompany")))
            End If
            If (Not (ds.Tables("dtBillTax2")) Is Nothing) Then
                MyBase.Tables.Add(New dtBillTax2DataTable(ds.Tables("dtBillTax2")))
            End If
            If (Not (ds.Tables("dtBillReceipt")) Is Nothing) Then
                MyBase.Tables.Add(New dtBillReceiptDataTable(ds.Tables("dtBillReceipt")))
            End If
            If (Not (ds.Tables("dtBillTax1")) Is Nothing) Then
                MyBase.Tables.Add(New dtBillTax1DataTable(ds.Tables("dtBillTax1")))
            End If
            If (Not (ds.Tables("dtBillSend")) Is Nothing) Then
                MyBase.Tables.Add(New dtBillSendDataTable(ds.Tables("dtBillSend")))
            End If
            If (Not (ds.Tables("dtProductType")) Is Nothing) Then
                MyBase.Tables.Add(New dtProductTypeDataTable(ds.Tables("dtProductType")))
            End If
            If (Not (ds.Tables("dtBarcode3")) Is Nothing) Then
                MyBase.Tables.Add(New dtBarcode3DataTable(ds.Tables("dtBarcode3")))
            End If
            If (Not (ds.Tables("dtSlip58")) Is Nothing) Then
                MyBase.Tables.Add(New dtSlip58DataTable(ds.Tables("dtSlip58")))
            End If
            If (Not (ds.Tables("dtDataSN")) Is Nothing) Then
                MyBase.Tables.Add(New dtDataSNDataTable(ds.Tables("dtDataSN")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabledtProduct = CType(MyBase.Tables("dtProduct"),dtProductDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtProduct) Is Nothing) Then
                Me.tabledtProduct.InitVars
            End If
        End If
        Me.tabledtBarcode2 = CType(MyBase.Tables("dtBarcode2"),dtBarcode2DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtBarcode2) Is Nothing) Then
                Me.tabledtBarcode2.InitVars
            End If
        End If
        Me.tabledtDataSaleList = CType(MyBase.Tables("dtDataSaleList"),dtDataSaleListDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDataSaleList) Is Nothing) Then
                Me.tabledtDataSaleList.InitVars
            End If
        End If
        Me.tabledtQu = CType(MyBase.Tables("dtQu"),dtQuDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtQu) Is Nothing) Then
                Me.tabledtQu.InitVars
            End If
        End If
        Me.tabledtDatashop = CType(MyBase.Tables("dtDatashop"),dtDatashopDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDatashop) Is Nothing) Then
                Me.tabledtDatashop.InitVars
            End If
        End If
        Me.tabledtPO = CType(MyBase.Tables("dtPO"),dtPODataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtPO) Is Nothing) Then
                Me.tabledtPO.InitVars
            End If
        End If
        Me.tabledtINVbill = CType(MyBase.Tables("dtINVbill"),dtINVbillDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtINVbill) Is Nothing) Then
                Me.tabledtINVbill.InitVars
            End If
        End If
        Me.tabledtStockIn = CType(MyBase.Tables("dtStockIn"),dtStockInDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtStockIn) Is Nothing) Then
                Me.tabledtStockIn.InitVars
            End If
        End If
        Me.tabledtPayment = CType(MyBase.Tables("dtPayment"),dtPaymentDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtPayment) Is Nothing) Then
                Me.tabledtPayment.InitVars
            End If
        End If
        Me.tabledtDataCredit = CType(MyBase.Tables("dtDataCredit"),dtDataCreditDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDataCredit) Is Nothing) Then
                Me.tabledtDataCredit.InitVars
            End If
        End If
        Me.tabledtDataPO = CType(MyBase.Tables("dtDataPO"),dtDataPODataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDataPO) Is Nothing) Then
                Me.tabledtDataPO.InitVars
            End If
        End If
        Me.tabledtDataStockIn = CType(MyBase.Tables("dtDataStockIn"),dtDataStockInDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDataStockIn) Is Nothing) Then
                Me.tabledtDataStockIn.InitVars
            End If
        End If
        Me.tabledtDataPayCheque = CType(MyBase.Tables("dtDataPayCheque"),dtDataPayChequeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDataPayCheque) Is Nothing) Then
                Me.tabledtDataPayCheque.InitVars
            End If
        End If
        Me.tabledtDataReturn = CType(MyBase.Tables("dtDataReturn"),dtDataReturnDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDataReturn) Is Nothing) Then
                Me.tabledtDataReturn.InitVars
            End If
        End If
        Me.tabledtDataCancel = CType(MyBase.Tables("dtDataCancel"),dtDataCancelDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDataCancel) Is Nothing) Then
                Me.tabledtDataCancel.InitVars
            End If
        End If
        Me.tabledtDataStockLog = CType(MyBase.Tables("dtDataStockLog"),dtDataStockLogDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDataStockLog) Is Nothing) Then
                Me.tabledtDataStockLog.InitVars
            End If
        End If
        Me.tabledtDataQU = CType(MyBase.Tables("dtDataQU"),dtDataQUDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDataQU) Is Nothing) Then
                Me.tabledtDataQU.InitVars
            End If
        End If
        Me.tabledtDataINVbill = CType(MyBase.Tables("dtDataINVbill"),dtDataINVbillDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDataINVbill) Is Nothing) Then
                Me.tabledtDataINVbill.InitVars
            End If
        End If
        Me.tabledtDataSummary = CType(MyBase.Tables("dtDataSummary"),dtDataSummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDataSummary) Is Nothing) Then
                Me.tabledtDataSummary.InitVars
            End If
        End If
        Me.tabledtDataBestSale1 = CType(MyBase.Tables("dtDataBestSale1"),dtDataBestSale1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDataBestSale1) Is Nothing) Then
                Me.tabledtDataBestSale1.InitVars
            End If
        End If
        Me.tabledtDataBestSale23 = CType(MyBase.Tables("dtDataBestSale23"),dtDataBestSale23DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDataBestSale23) Is Nothing) Then
                Me.tabledtDataBestSale23.InitVars
            End If
        End If
        Me.tabledtDataTaxInv = CType(MyBase.Tables("dtDataTaxInv"),dtDataTaxInvDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDataTaxInv) Is Nothing) Then
                Me.tabledtDataTaxInv.InitVars
            End If
        End If
        Me.tabledtDataSale = CType(MyBase.Tables("dtDataSale"),dtDataSaleDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDataSale) Is Nothing) Then
                Me.tabledtDataSale.InitVars
            End If
        End If
        Me.tabledtDataCustomer = CType(MyBase.Tables("dtDataCustomer"),dtDataCustomerDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDataCustomer) Is Nothing) Then
                Me.tabledtDataCustomer.InitVars
            End If
        End If
        Me.tabledtDataCompany = CType(MyBase.Tables("dtDataCompany"),dtDataCompanyDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDataCompany) Is Nothing) Then
                Me.tabledtDataCompany.InitVars
            End If
        End If
        Me.tabledtBillTax2 = CType(MyBase.Tables("dtBillTax2"),dtBillTax2DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtBillTax2) Is Nothing) Then
                Me.tabledtBillTax2.InitVars
            End If
        End If
        Me.tabledtBillReceipt = CType(MyBase.Tables("dtBillReceipt"),dtBillReceiptDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtBillReceipt) Is Nothing) Then
                Me.tabledtBillReceipt.InitVars
            End If
        End If
        Me.tabledtBillTax1 = CType(MyBase.Tables("dtBillTax1"),dtBillTax1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtBillTax1) Is Nothing) Then
                Me.tabledtBillTax1.InitVars
            End If
        End If
        Me.tabledtBillSend = CType(MyBase.Tables("dtBillSend"),dtBillSendDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtBillSend) Is Nothing) Then
                Me.tabledtBillSend.InitVars
            End If
        End If
        Me.tabledtProductType = CType(MyBase.Tables("dtProductType"),dtProductTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtProductType) Is Nothing) Then
                Me.tabledtProductType.InitVars
            End If
        End If
        Me.tabledtBarcode3 = CType(MyBase.Tables("dtBarcode3"),dtBarcode3DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtBarcode3) Is Nothing) Then
                Me.tabledtBarcode3.InitVars
            End If
        End If
        Me.tabledtSlip58 = CType(MyBase.Tables("dtSlip58"),dtSlip58DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtSlip58) Is Nothing) Then
                Me.tabledtSlip58.InitVars
            End If
        End If
        Me.tabledtDataSN = CType(MyBase.Tables("dtDataSN"),dtDataSNDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDataSN) Is Nothing) Then
                Me.tabledtDataSN.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DSSALE"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DSSALE.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabledtProduct = New dtProductDataTable()
        MyBase.Tables.Add(Me.tabledtProduct)
        Me.tabledtBarcode2 = New dtBarcode2DataTable()
        MyBase.Tables.Add(Me.tabledtBarcode2)
        Me.tabledtDataSaleList = New dtDataSaleListDataTable()
        MyBase.Tables.Add(Me.tabledtDataSaleList)
        Me.tabledtQu = New dtQuDataTable()
        MyBase.Tables.Add(Me.tabledtQu)
        Me.tabledtDatashop = New dtDatashopDataTable()
        MyBase.Tables.Add(Me.tabledtDatashop)
        Me.tabledtPO = New dtPODataTable()
        MyBase.Tables.Add(Me.tabledtPO)
        Me.tabledtINVbill = New dtINVbillDataTable()
        MyBase.Tables.Add(Me.tabledtINVbill)
        Me.tabledtStockIn = New dtStockInDataTable()
        MyBase.Tables.Add(Me.tabledtStockIn)
        Me.tabledtPayment = New dtPaymentDataTable()
        MyBase.Tables.Add(Me.tabledtPayment)
        Me.tabledtDataCredit = New dtDataCreditDataTable()
        MyBase.Tables.Add(Me.tabledtDataCredit)
        Me.tabledtDataPO = New dtDataPODataTable()
        MyBase.Tables.Add(Me.tabledtDataPO)
        Me.tabledtDataStockIn = New dtDataStockInDataTable()
        MyBase.Tables.Add(Me.tabledtDataStockIn)
        Me.tabledtDataPayCheque = New dtDataPayChequeDataTable()
        MyBase.Tables.Add(Me.tabledtDataPayCheque)
        Me.tabledtDataReturn = New dtDataReturnDataTable()
        MyBase.Tables.Add(Me.tabledtDataReturn)
        Me.tabledtDataCancel = New dtDataCancelDataTable()
        MyBase.Tables.Add(Me.tabledtDataCancel)
        Me.tabledtDataStockLog = New dtDataStockLogDataTable()
        MyBase.Tables.Add(Me.tabledtDataStockLog)
        Me.tabledtDataQU = New dtDataQUDataTable()
        MyBase.Tables.Add(Me.tabledtDataQU)
        Me.tabledtDataINVbill = New dtDataINVbillDataTable()
        MyBase.Tables.Add(Me.tabledtDataINVbill)
        Me.tabledtDataSummary = New dtDataSummaryDataTable()
        MyBase.Tables.Add(Me.tabledtDataSummary)
        Me.tabledtDataBestSale1 = New dtDataBestSale1DataTable()
        MyBase.Tables.Add(Me.tabledtDataBestSale1)
        Me.tabledtDataBestSale23 = New dtDataBestSale23DataTable()
        MyBase.Tables.Add(Me.tabledtDataBestSale23)
        Me.tabledtDataTaxInv = New dtDataTaxInvDataTable()
        MyBase.Tables.Add(Me.tabledtDataTaxInv)
        Me.tabledtDataSale = New dtDataSaleDataTable()
        MyBase.Tables.Add(Me.tabledtDataSale)
        Me.tabledtDataCustomer = New dtDataCustomerDataTable()
        MyBase.Tables.Add(Me.tabledtDataCustomer)
        Me.tabledtDataCompany = New dtDataCompanyDataTable()
        MyBase.Tables.Add(Me.tabledtDataCompany)
        Me.tabledtBillTax2 = New dtBillTax2DataTable()
        MyBase.Tables.Add(Me.tabledtBillTax2)
        Me.tabledtBillReceipt = New dtBillReceiptDataTable()
        MyBase.Tables.Add(Me.tabledtBillReceipt)
        Me.tabledtBillTax1 = New dtBillTax1DataTable()
        MyBase.Tables.Add(Me.tabledtBillTax1)
        Me.tabledtBillSend = New dtBillSendDataTable()
        MyBase.Tables.Add(Me.tabledtBillSend)
        Me.tabledtProductType = New dtProductTypeDataTable()
        MyBase.Tables.Add(Me.tabledtProductType)
        Me.tabledtBarcode3 = New dtBarcode3DataTable()
        MyBase.Tables.Add(Me.tabledtBarcode3)
        Me.tabledtSlip58 = New dtSlip58DataTable()
        MyBase.Tables.Add(Me.tabledtSlip58)
        Me.tabledtDataSN = New dtDataSNDataTable()
        MyBase.Tables.Add(Me.tabledtDataSN)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedtProduct() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedtBarcode2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedtDataSaleList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedtQu() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedtDatashop() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedtPO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedtINVbill() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedtStockIn() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedtPayment() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedtDataCredit() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedtDataPO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedtDataStockIn() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedtDataPayCheque() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedtDataReturn() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedtDataCancel() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedtDataStockLog() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedtDataQU() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedtDataINVbill() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedtDataSummary() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedtDataBestSale1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedtDataBestSale23() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedtDataTaxInv() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedtDataSale() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedtDataCustomer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedtDataCompany() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedtBillTax2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedtBillReceipt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedtBillTax1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedtBillSend() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedtProductType() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedtBarcode3() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedtSlip58() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedtDataSN() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DSSALE = New DSSALE()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub dtProductRowChangeEventHandler(ByVal sender As Object, ByVal e As dtProductRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub dtBarcode2RowChangeEventHandler(ByVal sender As Object, ByVal e As dtBarcode2RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub dtDataSaleListRowChangeEventHandler(ByVal sender As Object, ByVal e As dtDataSaleListRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub dtQuRowChangeEventHandler(ByVal sender As Object, ByVal e As dtQuRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub dtDatashopRowChangeEventHandler(ByVal sender As Object, ByVal e As dtDatashopRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub dtPORowChangeEventHandler(ByVal sender As Object, ByVal e As dtPORowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub dtINVbillRowChangeEventHandler(ByVal sender As Object, ByVal e As dtINVbillRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub dtStockInRowChangeEventHandler(ByVal sender As Object, ByVal e As dtStockInRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub dtPaymentRowChangeEventHandler(ByVal sender As Object, ByVal e As dtPaymentRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub dtDataCreditRowChangeEventHandler(ByVal sender As Object, ByVal e As dtDataCreditRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub dtDataPORowChangeEventHandler(ByVal sender As Object, ByVal e As dtDataPORowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub dtDataStockInRowChangeEventHandler(ByVal sender As Object, ByVal e As dtDataStockInRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub dtDataPayChequeRowChangeEventHandler(ByVal sender As Object, ByVal e As dtDataPayChequeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub dtDataReturnRowChangeEventHandler(ByVal sender As Object, ByVal e As dtDataReturnRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub dtDataCancelRowChangeEventHandler(ByVal sender As Object, ByVal e As dtDataCancelRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub dtDataStockLogRowChangeEventHandler(ByVal sender As Object, ByVal e As dtDataStockLogRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub dtDataQURowChangeEventHandler(ByVal sender As Object, ByVal e As dtDataQURowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub dtDataINVbillRowChangeEventHandler(ByVal sender As Object, ByVal e As dtDataINVbillRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub dtDataSummaryRowChangeEventHandler(ByVal sender As Object, ByVal e As dtDataSummaryRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub dtDataBestSale1RowChangeEventHandler(ByVal sender As Object, ByVal e As dtDataBestSale1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub dtDataBestSale23RowChangeEventHandler(ByVal sender As Object, ByVal e As dtDataBestSale23RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub dtDataTaxInvRowChangeEventHandler(ByVal sender As Object, ByVal e As dtDataTaxInvRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub dtDataSaleRowChangeEventHandler(ByVal sender As Object, ByVal e As dtDataSaleRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub dtDataCustomerRowChangeEventHandler(ByVal sender As Object, ByVal e As dtDataCustomerRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub dtDataCompanyRowChangeEventHandler(ByVal sender As Object, ByVal e As dtDataCompanyRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub dtBillTax2RowChangeEventHandler(ByVal sender As Object, ByVal e As dtBillTax2RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub dtBillReceiptRowChangeEventHandler(ByVal sender As Object, ByVal e As dtBillReceiptRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub dtBillTax1RowChangeEventHandler(ByVal sender As Object, ByVal e As dtBillTax1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub dtBillSendRowChangeEventHandler(ByVal sender As Object, ByVal e As dtBillSendRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub dtProductTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As dtProductTypeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub dtBarcode3RowChangeEventHandler(ByVal sender As Object, ByVal e As dtBarcode3RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub dtSlip58RowChangeEventHandler(ByVal sender As Object, ByVal e As dtSlip58RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub dtDataSNRowChangeEventHandler(ByVal sender As Object, ByVal e As dtDataSNRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtProductDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtProductRow)
        
        Private columnshopName As Global.System.Data.DataColumn
        
        Private columnwhat_src As Global.System.Data.DataColumn
        
        Private columnPcode As Global.System.Data.DataColumn
        
        Private columnPname1 As Global.System.Data.DataColumn
        
        Private columnPqty As Global.System.Data.DataColumn
        
        Private columnPunit As Global.System.Data.DataColumn
        
        Private columnPprice As Global.System.Data.DataColumn
        
        Private columnPprice_sum As Global.System.Data.DataColumn
        
        Private columnPcost As Global.System.Data.DataColumn
        
        Private columnPcost_sum As Global.System.Data.DataColumn
        
        Private columnSumPrice As Global.System.Data.DataColumn
        
        Private columnSumCost As Global.System.Data.DataColumn
        
        Private columnwarn1 As Global.System.Data.DataColumn
        
        Private columnwarn2 As Global.System.Data.DataColumn
        
        Private columnqty As Global.System.Data.DataColumn
        
        Private columnPrintBy As Global.System.Data.DataColumn
        
        Private columnPrintDateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtProduct"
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
        Public ReadOnly Property what_srcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwhat_src
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pname1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPname1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PqtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPqty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PunitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPunit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PpriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPprice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pprice_sumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPprice_sum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PcostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPcost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Pcost_sumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPcost_sum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SumPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SumCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property warn1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnwarn1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property warn2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnwarn2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property qtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PrintByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrintBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PrintDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrintDateTime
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtProductRow
            Get
                Return CType(Me.Rows(index),dtProductRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtProductRowChanging As dtProductRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtProductRowChanged As dtProductRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtProductRowDeleting As dtProductRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtProductRowDeleted As dtProductRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AdddtProductRow(ByVal row As dtProductRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AdddtProductRow(ByVal shopName As String, ByVal what_src As String, ByVal Pcode As String, ByVal Pname1 As String, ByVal Pqty As String, ByVal Punit As String, ByVal Pprice As Double, ByVal Pprice_sum As Double, ByVal Pcost As Double, ByVal Pcost_sum As Double, ByVal SumPrice As Double, ByVal SumCost As Double, ByVal warn1 As String, ByVal warn2 As String, ByVal qty As String, ByVal PrintBy As String, ByVal PrintDateTime As String) As dtProductRow
            Dim rowdtProductRow As dtProductRow = CType(Me.NewRow,dtProductRow)
            Dim columnValuesArray() As Object = New Object() {shopName, what_src, Pcode, Pname1, Pqty, Punit, Pprice, Pprice_sum, Pcost, Pcost_sum, SumPrice, SumCost, warn1, warn2, qty, PrintBy, PrintDateTime}
            rowdtProductRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtProductRow)
            Return rowdtProductRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtProductDataTable = CType(MyBase.Clone,dtProductDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtProductDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnshopName = MyBase.Columns("shopName")
            Me.columnwhat_src = MyBase.Columns("what_src")
            Me.columnPcode = MyBase.Columns("Pcode")
            Me.columnPname1 = MyBase.Columns("Pname1")
            Me.columnPqty = MyBase.Columns("Pqty")
            Me.columnPunit = MyBase.Columns("Punit")
            Me.columnPprice = MyBase.Columns("Pprice")
            Me.columnPprice_sum = MyBase.Columns("Pprice_sum")
            Me.columnPcost = MyBase.Columns("Pcost")
            Me.columnPcost_sum = MyBase.Columns("Pcost_sum")
            Me.columnSumPrice = MyBase.Columns("SumPrice")
            Me.columnSumCost = MyBase.Columns("SumCost")
            Me.columnwarn1 = MyBase.Columns("warn1")
            Me.columnwarn2 = MyBase.Columns("warn2")
            Me.columnqty = MyBase.Columns("qty")
            Me.columnPrintBy = MyBase.Columns("PrintBy")
            Me.columnPrintDateTime = MyBase.Columns("PrintDateTime")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnshopName = New Global.System.Data.DataColumn("shopName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshopName)
            Me.columnwhat_src = New Global.System.Data.DataColumn("what_src", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwhat_src)
            Me.columnPcode = New Global.System.Data.DataColumn("Pcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPcode)
            Me.columnPname1 = New Global.System.Data.DataColumn("Pname1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPname1)
            Me.columnPqty = New Global.System.Data.DataColumn("Pqty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPqty)
            Me.columnPunit = New Global.System.Data.DataColumn("Punit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPunit)
            Me.columnPprice = New Global.System.Data.DataColumn("Pprice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPprice)
            Me.columnPprice_sum = New Global.System.Data.DataColumn("Pprice_sum", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPprice_sum)
            Me.columnPcost = New Global.System.Data.DataColumn("Pcost", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPcost)
            Me.columnPcost_sum = New Global.System.Data.DataColumn("Pcost_sum", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPcost_sum)
            Me.columnSumPrice = New Global.System.Data.DataColumn("SumPrice", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumPrice)
            Me.columnSumCost = New Global.System.Data.DataColumn("SumCost", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumCost)
            Me.columnwarn1 = New Global.System.Data.DataColumn("warn1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwarn1)
            Me.columnwarn2 = New Global.System.Data.DataColumn("warn2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnwarn2)
            Me.columnqty = New Global.System.Data.DataColumn("qty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqty)
            Me.columnPrintBy = New Global.System.Data.DataColumn("PrintBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrintBy)
            Me.columnPrintDateTime = New Global.System.Data.DataColumn("PrintDateTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrintDateTime)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewdtProductRow() As dtProductRow
            Return CType(Me.NewRow,dtProductRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtProductRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtProductRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dtProductRowChangedEvent) Is Nothing) Then
                RaiseEvent dtProductRowChanged(Me, New dtProductRowChangeEvent(CType(e.Row,dtProductRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dtProductRowChangingEvent) Is Nothing) Then
                RaiseEvent dtProductRowChanging(Me, New dtProductRowChangeEvent(CType(e.Row,dtProductRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dtProductRowDeletedEvent) Is Nothing) Then
                RaiseEvent dtProductRowDeleted(Me, New dtProductRowChangeEvent(CType(e.Row,dtProductRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dtProductRowDeletingEvent) Is Nothing) Then
                RaiseEvent dtProductRowDeleting(Me, New dtProductRowChangeEvent(CType(e.Row,dtProductRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovedtProductRow(ByVal row As dtProductRow)
            Me.Rows.Remove(row)
        End Sub
        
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
            attribute2.FixedValue = "dtProductDataTable"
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
    
End Class
