Partial Public Class DSSALE
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtBillReceiptRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtBillReceipt As dtBillReceiptDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property shopName() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBillReceipt.shopNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'shopName' in table 'dtBillReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBillReceipt.shopNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property shopAddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBillReceipt.shopAddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'shopAddress1' in table 'dtBillReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBillReceipt.shopAddress1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property shopAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBillReceipt.shopAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'shopAddress2' in table 'dtBillReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBillReceipt.shopAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property shopTel() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBillReceipt.shopTelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'shopTel' in table 'dtBillReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBillReceipt.shopTelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property shopVatNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBillReceipt.shopVatNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'shopVatNo' in table 'dtBillReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBillReceipt.shopVatNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cheadbill() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBillReceipt.CheadbillColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cheadbill' in table 'dtBillReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBillReceipt.CheadbillColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ccusname() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBillReceipt.CcusnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ccusname' in table 'dtBillReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBillReceipt.CcusnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Caddress1() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBillReceipt.Caddress1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Caddress1' in table 'dtBillReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBillReceipt.Caddress1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Caddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBillReceipt.Caddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Caddress2' in table 'dtBillReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBillReceipt.Caddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ctel() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBillReceipt.CtelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ctel' in table 'dtBillReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBillReceipt.CtelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CID() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBillReceipt.CIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CID' in table 'dtBillReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBillReceipt.CIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CTIV() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBillReceipt.CTIVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CTIV' in table 'dtBillReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBillReceipt.CTIVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Cdate() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBillReceipt.CdateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cdate' in table 'dtBillReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBillReceipt.CdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ccode() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBillReceipt.CcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ccode' in table 'dtBillReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBillReceipt.CcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cname() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBillReceipt.CnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cname' in table 'dtBillReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBillReceipt.CnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cqty() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBillReceipt.CqtyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cqty' in table 'dtBillReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBillReceipt.CqtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cunit() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBillReceipt.CunitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cunit' in table 'dtBillReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBillReceipt.CunitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cprice() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtBillReceipt.CpriceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cprice' in table 'dtBillReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBillReceipt.CpriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cdiscount() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtBillReceipt.CdiscountColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cdiscount' in table 'dtBillReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBillReceipt.CdiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cpricesum() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtBillReceipt.CpricesumColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cpricesum' in table 'dtBillReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBillReceipt.CpricesumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sum_All_List() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtBillReceipt.Sum_All_ListColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sum_All_List' in table 'dtBillReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBillReceipt.Sum_All_ListColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tsum_row() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtBillReceipt.Tsum_rowColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tsum_row' in table 'dtBillReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBillReceipt.Tsum_rowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tdis_rate() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtBillReceipt.Tdis_rateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tdis_rate' in table 'dtBillReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBillReceipt.Tdis_rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dis_type() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBillReceipt.dis_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dis_type' in table 'dtBillReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBillReceipt.dis_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tdis() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtBillReceipt.TdisColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tdis' in table 'dtBillReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBillReceipt.TdisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tvat_rate() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtBillReceipt.Tvat_rateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tvat_rate' in table 'dtBillReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBillReceipt.Tvat_rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tvat() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtBillReceipt.TvatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tvat' in table 'dtBillReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBillReceipt.TvatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ctotal() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtBillReceipt.CtotalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ctotal' in table 'dtBillReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBillReceipt.CtotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cstringtotal() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBillReceipt.CstringtotalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cstringtotal' in table 'dtBillReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBillReceipt.CstringtotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cuser() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBillReceipt.CuserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cuser' in table 'dtBillReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBillReceipt.CuserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cremark1() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBillReceipt.Cremark1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cremark1' in table 'dtBillReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBillReceipt.Cremark1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cremark2() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBillReceipt.Cremark2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cremark2' in table 'dtBillReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBillReceipt.Cremark2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cremark3() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBillReceipt.Cremark3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cremark3' in table 'dtBillReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBillReceipt.Cremark3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LogoPath() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBillReceipt.LogoPathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LogoPath' in table 'dtBillReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBillReceipt.LogoPathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsshopNameNull() As Boolean
            Return Me.IsNull(Me.tabledtBillReceipt.shopNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetshopNameNull()
            Me(Me.tabledtBillReceipt.shopNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsshopAddress1Null() As Boolean
            Return Me.IsNull(Me.tabledtBillReceipt.shopAddress1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetshopAddress1Null()
            Me(Me.tabledtBillReceipt.shopAddress1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsshopAddress2Null() As Boolean
            Return Me.IsNull(Me.tabledtBillReceipt.shopAddress2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetshopAddress2Null()
            Me(Me.tabledtBillReceipt.shopAddress2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsshopTelNull() As Boolean
            Return Me.IsNull(Me.tabledtBillReceipt.shopTelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetshopTelNull()
            Me(Me.tabledtBillReceipt.shopTelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsshopVatNoNull() As Boolean
            Return Me.IsNull(Me.tabledtBillReceipt.shopVatNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetshopVatNoNull()
            Me(Me.tabledtBillReceipt.shopVatNoColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
