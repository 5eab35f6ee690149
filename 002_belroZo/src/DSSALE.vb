' Defines two typed tables nested in the DSSALE DataSet: a credit listing (dtDataCredit) and a
' purchase-order listing (dtDataPO), each with sixteen String and Double columns ending in
' quantity and print-by fields. Each table keeps one field per column, and its typed accessors
' read those fields. InitClass fills the fields when it builds the columns, and InitVars fills
' them again by name after cloning or deserialization, so every path that produces a table must
' end in one of the two. Rows come from NewRow through NewRowFromBuilder, so they are typed rows,
' and the Add…Row helpers fill them by column position. Row events are raised again as typed
' events, and GetTypedTableSchema supplies the XML schema used when a table is serialized on its
' own.
Option Strict Off
Option Explicit On

Partial Public Class DSSALE
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtDataCreditDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtDataCreditRow)
        
        ''' <summary>
        ''' Builds a row, fills it and attaches it in one call. The values go into the row by
        ''' position, not by name, so the parameter order must match the order of Columns.Add in
        ''' InitClass: sixteen values for sixteen columns, with the six Double amounts in positions
        ''' 8 to 13. Reordering either list without the other would put values into the wrong
        ''' columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AdddtDataCreditRow(ByVal shopName As String, ByVal srcSid As String, ByVal srcCusname As String, ByVal Sid As String, ByVal SIV As String, ByVal Sdate As String, ByVal cus_name As String, ByVal Pprepaid As Double, ByVal Ppaid As Double, ByVal Pafterpaid As Double, ByVal SumPprepaid As Double, ByVal SumPpaid As Double, ByVal SumPafterpaid As Double, ByVal qty As String, ByVal PrintBy As String, ByVal PrintDateTime As String) As dtDataCreditRow
            ' NewRow ends in NewRowFromBuilder below, which returns a dtDataCreditRow, so this
            ' cast cannot fail for rows this table creates.
            Dim rowdtDataCreditRow As dtDataCreditRow = CType(Me.NewRow,dtDataCreditRow)
            Dim columnValuesArray() As Object = New Object() {shopName, srcSid, srcCusname, Sid, SIV, Sdate, cus_name, Pprepaid, Ppaid, Pafterpaid, SumPprepaid, SumPpaid, SumPafterpaid, qty, PrintBy, PrintDateTime}
            ' Assigning ItemArray sets every column at once. The Double arguments are boxed into
            ' the Object array and stored in the Double columns.
            rowdtDataCreditRow.ItemArray = columnValuesArray
            ' Rows.Add fires the table's row-changing and row-changed notifications, so the typed
            ' dtDataCreditRowChanging and dtDataCreditRowChanged events are raised here, before
            ' the row is returned.
            Me.Rows.Add(rowdtDataCreditRow)
            Return rowdtDataCreditRow
        End Function
        
        ''' <summary>
        ''' The base Clone creates the copy through CreateInstance, so the copy is already a
        ''' dtDataCreditDataTable and the cast holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtDataCreditDataTable = CType(MyBase.Clone,dtDataCreditDataTable)
            ' The cached column fields still need to point at the clone's own columns. InitVars
            ' looks each one up by name in the clone, so typed accessors on the copy never reach
            ' the original table's columns.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtDataCreditDataTable()
        End Function
        
        ''' <summary>
        ''' Binds each cached column field to the column of the same name in this table's Columns.
        ''' It is used when the columns already exist, for example after Clone. A name that is not
        ''' in the collection makes the lookup return Nothing, and the matching field stays Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnshopName = MyBase.Columns("shopName")
            Me.columnsrcSid = MyBase.Columns("srcSid")
            Me.columnsrcCusname = MyBase.Columns("srcCusname")
            Me.columnSid = MyBase.Columns("Sid")
            Me.columnSIV = MyBase.Columns("SIV")
            Me.columnSdate = MyBase.Columns("Sdate")
            Me.columncus_name = MyBase.Columns("cus_name")
            Me.columnPprepaid = MyBase.Columns("Pprepaid")
            Me.columnPpaid = MyBase.Columns("Ppaid")
            Me.columnPafterpaid = MyBase.Columns("Pafterpaid")
            Me.columnSumPprepaid = MyBase.Columns("SumPprepaid")
            Me.columnSumPpaid = MyBase.Columns("SumPpaid")
            Me.columnSumPafterpaid = MyBase.Columns("SumPafterpaid")
            Me.columnqty = MyBase.Columns("qty")
            Me.columnPrintBy = MyBase.Columns("PrintBy")
            Me.columnPrintDateTime = MyBase.Columns("PrintDateTime")
        End Sub
        
        ''' <summary>
        ''' Creates the columns and adds them in a fixed order, which is also the positional order
        ''' AdddtDataCreditRow relies on. The identifying and date fields are String, and the six
        ''' amounts and their sums are Double. Passing Nothing as the expression makes every column
        ''' a plain stored column, and MappingType.Element writes each value as a child XML element
        ''' when the table is serialized.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnshopName = New Global.System.Data.DataColumn("shopName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshopName)
            Me.columnsrcSid = New Global.System.Data.DataColumn("srcSid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsrcSid)
            Me.columnsrcCusname = New Global.System.Data.DataColumn("srcCusname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsrcCusname)
            Me.columnSid = New Global.System.Data.DataColumn("Sid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSid)
            Me.columnSIV = New Global.System.Data.DataColumn("SIV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIV)
            Me.columnSdate = New Global.System.Data.DataColumn("Sdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSdate)
            Me.columncus_name = New Global.System.Data.DataColumn("cus_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncus_name)
            Me.columnPprepaid = New Global.System.Data.DataColumn("Pprepaid", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPprepaid)
            Me.columnPpaid = New Global.System.Data.DataColumn("Ppaid", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPpaid)
            Me.columnPafterpaid = New Global.System.Data.DataColumn("Pafterpaid", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPafterpaid)
            Me.columnSumPprepaid = New Global.System.Data.DataColumn("SumPprepaid", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumPprepaid)
            Me.columnSumPpaid = New Global.System.Data.DataColumn("SumPpaid", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumPpaid)
            Me.columnSumPafterpaid = New Global.System.Data.DataColumn("SumPafterpaid", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumPafterpaid)
            Me.columnqty = New Global.System.Data.DataColumn("qty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqty)
            Me.columnPrintBy = New Global.System.Data.DataColumn("PrintBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrintBy)
            Me.columnPrintDateTime = New Global.System.Data.DataColumn("PrintDateTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrintDateTime)
            Me.columnSid.Caption = "Pcode"
            Me.columnSIV.Caption = "Pname1"
            Me.columnSdate.Caption = "Pqty"
            Me.columncus_name.Caption = "Punit"
            Me.columnPprepaid.Caption = "Pprice"
            Me.columnPpaid.Caption = "Pprice_sum"
        End Sub
        
        ''' <summary>
        ''' Returns a detached row that has this table's columns. The row is not part of Rows, and
        ''' does not count toward the table, until it is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewdtDataCreditRow() As dtDataCreditRow
            Return CType(Me.NewRow,dtDataCreditRow)
        End Function
        
        ''' <summary>
        ''' NewRow calls this for every new row. Returning the typed row here is what lets the
        ''' NewRow casts elsewhere in the class succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtDataCreditRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class it holds, so the row arrays it creates internally
        ''' have the typed element type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtDataCreditRow)
        End Function
        
        ''' <summary>
        ''' Each row-event override calls the base first, so ordinary DataTable handlers run before
        ''' the typed event. The typed event carries the same row, cast to dtDataCreditRow, and the
        ''' same DataRowAction. For a row added through AdddtDataCreditRow the action is Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent dtDataCreditRowChanged(Me, New dtDataCreditRowChangeEvent(CType(e.Row,dtDataCreditRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent dtDataCreditRowChanging(Me, New dtDataCreditRowChangeEvent(CType(e.Row,dtDataCreditRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent dtDataCreditRowDeleted(Me, New dtDataCreditRowChangeEvent(CType(e.Row,dtDataCreditRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Deleting is raised before the row is marked deleted, so a handler can still read its
        ''' current values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent dtDataCreditRowDeleting(Me, New dtDataCreditRowChangeEvent(CType(e.Row,dtDataCreditRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely and leaves it detached. This
        ''' differs from calling Delete on the row, which keeps it in the table in the Deleted
        ''' state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovedtDataCreditRow(ByVal row As dtDataCreditRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Returns the XML schema type for this table when it is serialized on its own. The type
        ''' accepts any content from the XML Schema namespace followed by a required diffgram
        ''' section, and carries fixed attributes that name the DataSet namespace and the table
        ''' class. It also makes sure the DataSet's own schema is in xs exactly once.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new DSSALE is created only to read its Namespace and its serializable schema.
            Dim ds As DSSALE = New DSSALE()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard admits the inline schema: zero or more elements, and setting
            ' MaxOccurs to Decimal.MaxValue is how an XmlSchemaAny particle is marked unbounded.
            ' Lax processing validates the elements only where a matching declaration is known.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard admits the diffgram body. MinOccurs 1 makes it required, and
            ' with MaxOccurs left at its default it appears exactly once.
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
            attribute2.FixedValue = "dtDataCreditDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' If a schema with the same target namespace is already in the set, its bytes are
            ' compared with this one so that an identical copy is not added a second time.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once into s1. Every candidate from xs is then
                    ' written into s2 and compared with it.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' SetLength(0) empties s2 before each candidate is written, so bytes left
                        ' over from an earlier, longer schema cannot affect the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Lengths are compared first as a cheap filter; only schemas of equal size
                        ' are compared byte by byte. Because the lengths are equal, s2 cannot run
                        ' out before s1, and ReadByte never returns -1 on one side only.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step until s1 is exhausted or a byte differs.
                            ' Example: two 10-byte streams that differ at the fourth byte stop
                            ' with s1.Position at 4, not 10, so the next candidate is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched. The set already
                            ' holds an identical schema, so the type is returned without adding
                            ' anything.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams whether the loop returns early or
                    ' finishes.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no identical schema was found, either because the namespace was absent
            ' or because every candidate differed. The DataSet schema is added before the type is
            ' returned.
            xs.Add(dsSchema)
            Return type
        End Function
        
        Private Sub dtDataCreditDataTable_ColumnChanging(ByVal sender As System.Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtDataPODataTable
        Inherits Global.System.Data.TypedTableBase(Of dtDataPORow)
        
        ''' <summary>
        ''' Builds an empty purchase-order table named "dtDataPO". BeginInit and EndInit enclose the
        ''' column setup in InitClass, so the column definitions are applied together rather than
        ''' one by one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtDataPO"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings from another table; no columns or rows are copied. The
        ''' passed table must belong to a DataSet, because its DataSet is read for each comparison.
        ''' A setting is copied only when it differs from the DataSet's own value, so settings that
        ''' match are taken from whatever DataSet this table later joins.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names rather than as objects, so two locale
            ' objects with the same name count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, because DataSet has no value
            ' to fall back on for them.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the columns from the serialized data. InitVars then binds
        ''' the cached column fields to them, because InitClass does not run on this path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns a field cached by InitClass or InitVars rather than looking
        ''' the column up by name. It is Nothing if neither of those has run on this instance.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property shopNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshopName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property srcDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsrcDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property srcIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsrcID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property srcComNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsrcComName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Oorder_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOorder_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Osend_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOsend_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PRE_DISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRE_DIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DISCOUNTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDISCOUNT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AFTER_DISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAFTER_DIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TOTALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL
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
        
        ''' <summary>
        ''' Count is the number of entries in Rows. Browsable(false) keeps it out of designer
        ''' property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the row at the index, cast to dtDataPORow. An index outside 0 to Count - 1
        ''' throws from the Rows indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtDataPORow
            Get
                Return CType(Me.Rows(index),dtDataPORow)
            End Get
        End Property
        
        ''' <summary>
        ''' These events carry typed dtDataPORow arguments, so handlers receive the purchase-order
        ''' row without casting.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtDataPORowChanging As dtDataPORowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtDataPORowChanged As dtDataPORowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtDataPORowDeleting As dtDataPORowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event dtDataPORowDeleted As dtDataPORowChangeEventHandler
        
        ''' <summary>
        ''' The row must be detached and must have been created by this table, for example through
        ''' NewRow. Adding a row that already belongs to another table makes Rows.Add throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AdddtDataPORow(ByVal row As dtDataPORow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Works like the credit table's helper. The sixteen values fill the row by position, in
        ''' the order shopName, srcDate, srcID, srcComName, Oid, the two dates, cname, the five
        ''' Double amounts (PRE_DIS, DISCOUNT, AFTER_DIS, VAT, TOTAL), then qty, PrintBy and
        ''' PrintDateTime.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AdddtDataPORow(ByVal shopName As String, ByVal srcDate As String, ByVal srcID As String, ByVal srcComName As String, ByVal Oid As String, ByVal Oorder_date As String, ByVal Osend_date As String, ByVal cname As String, ByVal PRE_DIS As Double, ByVal DISCOUNT As Double, ByVal AFTER_DIS As Double, ByVal VAT As Double, ByVal TOTAL As Double, ByVal qty As String, ByVal PrintBy As String, ByVal PrintDateTime As String) As dtDataPORow
            Dim rowdtDataPORow As dtDataPORow = CType(Me.NewRow,dtDataPORow)
            Dim columnValuesArray() As Object = New Object() {shopName, srcDate, srcID, srcComName, Oid, Oorder_date, Osend_date, cname, PRE_DIS, DISCOUNT, AFTER_DIS, VAT, TOTAL, qty, PrintBy, PrintDateTime}
            rowdtDataPORow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtDataPORow)
            Return rowdtDataPORow
        End Function
        
        ''' <summary>
        ''' As with the credit table, the clone comes from CreateInstance, and InitVars repoints the
        ''' cached column fields at the clone's own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtDataPODataTable = CType(MyBase.Clone,dtDataPODataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtDataPODataTable()
        End Function
        
        ''' <summary>
        ''' Binds the sixteen purchase-order column fields by name. It runs after Clone and after
        ''' deserialization, when the columns already exist. A name that is not in Columns leaves
        ''' its field as Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnshopName = MyBase.Columns("shopName")
            Me.columnsrcDate = MyBase.Columns("srcDate")
            Me.columnsrcID = MyBase.Columns("srcID")
            Me.columnsrcComName = MyBase.Columns("srcComName")
            Me.columnOid = MyBase.Columns("Oid")
            Me.columnOorder_date = MyBase.Columns("Oorder_date")
            Me.columnOsend_date = MyBase.Columns("Osend_date")
            Me.columncname = MyBase.Columns("cname")
            Me.columnPRE_DIS = MyBase.Columns("PRE_DIS")
            Me.columnDISCOUNT = MyBase.Columns("DISCOUNT")
            Me.columnAFTER_DIS = MyBase.Columns("AFTER_DIS")
            Me.columnVAT = MyBase.Columns("VAT")
            Me.columnTOTAL = MyBase.Columns("TOTAL")
            Me.columnqty = MyBase.Columns("qty")
            Me.columnPrintBy = MyBase.Columns("PrintBy")
            Me.columnPrintDateTime = MyBase.Columns("PrintDateTime")
        End Sub
        
    End Class
    
End Class
