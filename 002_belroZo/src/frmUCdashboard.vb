' Fills a dashboard from an OleDb database: stock warning counts, today's sales by payment type,
' today's ten best sellers, open customer balances, and a daily sales chart over a chosen period.
' Every query shares the one connection Conn and the one command Cmd. Each method resets Cmd, runs
' a reader, loads it into a local DataTable and closes the reader before the next method reuses
' Cmd. Load opens the connection, fills the four panels, then sets the two chart combos, whose
' handlers draw the chart. A one-second timer counts down to TargetDT. When it reaches zero, or
' when refresh is clicked, every control is disposed, InitializeComponent builds them again and
' Load runs again.
Imports System.Drawing.Drawing2D
Partial Public Class frmUCdashboard
    ''' <summary>
    ''' Shared by every query in the form; Load closes it if it is open and opens it again on each
    ''' run.
    ''' </summary>
    Dim Conn As New OleDb.OleDbConnection
    ''' <summary>
    ''' Reused by every method, so each one clears its parameters and replaces CommandText before it
    ''' executes.
    ''' </summary>
    Dim Cmd As New OleDb.OleDbCommand
    Dim da As OleDb.OleDbDataAdapter
    Dim ds As New DataSet
    Dim dt As DataTable
    Dim Tr As OleDb.OleDbTransaction
    Dim Dr As OleDb.OleDbDataReader
    ''' <summary>
    ''' First day of the chart range, captured before showChart advances dtpYearSelect; the chart
    ''' title is built from it.
    ''' </summary>
    Dim StartDate As DateTime
    ''' <summary>
    ''' Set by load31 and load32; inside showChart a local of the same name hides it.
    ''' </summary>
    Dim SetDateBegin As DateTime
    ''' <summary>
    ''' Period code: 7, 15 and 30 are day counts, while 31 means the current month and 32 the
    ''' previous month. The chart-type handler redraws the period it names, and Load turns it back
    ''' into a combo index.
    ''' </summary>
    Dim search_number As Integer = 7
    Dim Days_In_Month As Integer = 0
    ''' <summary>
    ''' Moment the countdown ends; each tick compares the clock against it, so a late tick never
    ''' makes the countdown drift.
    ''' </summary>
    Dim TargetDT As DateTime
    Dim CountDownFrom As TimeSpan = TimeSpan.FromMinutes(15) '0.25 = 15 second , 15 จะ refresh 15 นาที

    Public Sub New()
        InitializeComponent()
        ' The countdown and refresh rebuilds call frmUCdashboard_Load directly rather than raising
        ' Load.
        AddHandler Load, AddressOf frmUCdashboard_Load
    End Sub

    ''' <summary>
    ''' Opens the connection and fills every panel. It runs on Load and again after each rebuild by
    ''' the countdown or the refresh button, which restarts the countdown.
    ''' </summary>
    Private Sub frmUCdashboard_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            With Conn
                ' An open connection is closed first because its ConnectionString cannot be
                ' changed while it is open.
                If .State = ConnectionState.Open Then .Close()
                .ConnectionString = strconn
                .Open()
            End With
        Catch ex As Exception
            ' After the message the panel methods still run; each one catches its own failure and
            ' shows its own message.
            MsgBox(dbconnect_error & ex.Message, MsgBoxStyle.Exclamation, msgbox_error)
        End Try

        showProduct()
        showType_summary()
        showTopSale()
        showSaleCredit()
        ' Index 5 is the designer's Doughnut. Each combo reloads the chart when set; the period
        ' kept in search_number (7 days at first) stays the same across a rebuild.
        CBchartType.SelectedIndex = 5
        ' Maps the period code to its combo position: 7→0, 15→1, 30→2, 31→3, 32→4. A code outside
        ' the array gives -1, which clears the selection. The chart has already been drawn once by
        ' the chart-type handler on the line above.
        CBchartPeriod.SelectedIndex = Array.IndexOf(New Integer() {7, 15, 30, 31, 32}, search_number)

        ' A new target on every Load, so a rebuild always starts a fresh 15-minute countdown.
        TargetDT = DateTime.Now.Add(CountDownFrom)
        ' One tick per second keeps the mm:ss label current.
        tmrCountdown.Interval = 1000
        tmrCountdown.Start()
    End Sub

    ''' <summary>
    ''' Each period sets search_number, moves dtpYearSelect to the first day and draws the chart
    ''' from there. The day counts end on today (frmMain.dtpDateNow): 7 days run from 6 days ago.
    ''' </summary>
    Public Sub load7()
        search_number = 7
        ' With today on the 10th this starts on the 4th, and seven daily points run from the 4th
        ' to the 10th inclusive.
        dtpYearSelect.Value = frmMain.dtpDateNow.Value.Date.AddDays(-6)
        showChart(7)
    End Sub

    Public Sub load15()
        search_number = 15
        ' Starts 14 days back, so fifteen points end on today.
        dtpYearSelect.Value = frmMain.dtpDateNow.Value.Date.AddDays(-14)
        showChart(15)
    End Sub

    Public Sub load30()
        search_number = 30
        ' Starts 29 days back, so thirty points end on today.
        dtpYearSelect.Value = frmMain.dtpDateNow.Value.Date.AddDays(-29)
        showChart(30)
    End Sub

    ''' <summary>
    ''' The current month, from its first day, one point for each day of the month.
    ''' </summary>
    Public Sub load31()
        search_number = 31
        ' First day of today's month; one point follows for each day of that month.
        SetDateBegin = New DateTime(frmMain.dtpDateNow.Value.Year, frmMain.dtpDateNow.Value.Month, 1)
        ' For a 30-day month this gives 30, and showChart draws 30 points while search_number
        ' stays 31 for the labels.
        Days_In_Month = DateTime.DaysInMonth(SetDateBegin.Year, SetDateBegin.Month)
        dtpYearSelect.Value = SetDateBegin
        showChart(Days_In_Month)
    End Sub

    ''' <summary>
    ''' The month before the current one, from its first day to its last.
    ''' </summary>
    Public Sub load32()
        search_number = 32
        ' One month before the first of this month, so a current January gives December of the
        ' previous year.
        SetDateBegin = New DateTime(frmMain.dtpDateNow.Value.Year, frmMain.dtpDateNow.Value.Month, 1).AddMonths(-1)
        Days_In_Month = DateTime.DaysInMonth(SetDateBegin.Year, SetDateBegin.Month)
        dtpYearSelect.Value = SetDateBegin
        showChart(Days_In_Month)
    End Sub

    ''' <summary>
    ''' Counts low-stock products for the two warning badges and counts products that were never
    ''' sold.
    ''' </summary>
    Public Sub showProduct()
        Dim warning1 As Integer = 0
        Dim warning2 As Integer = 0
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                ' Sums every stocklog balance for each product that is sellable (Pnosale null or
                ' '0'). The inner joins leave out products with no stocklog rows and products
                ' whose type_id has no producttype row.
                .CommandText = "SELECT DISTINCTROW " _
                    & "p.Pcode, " _
                    & "Sum(sl.Pqty_balance) AS Pqty, " _
                    & "p.Pwarn1, " _
                    & "p.Pwarn2 " _
                    & "FROM (product p " _
                    & "INNER JOIN stocklog sl ON p.Pcode = sl.Pcode) " _
                    & "INNER JOIN producttype pt ON p.type_id = pt.type_id " _
                    & "GROUP BY p.Pcode, p.Pwarn1, p.Pwarn2, p.Pnosale " _
                    & "HAVING (p.Pnosale IS NULL OR p.Pnosale='0')"
                Dr = .ExecuteReader
                If Dr.HasRows Then
                    Dim dt As New DataTable
                    dt.Clear()
                    dt.Load(Dr)
                    Dr.Close()
                    For j As Integer = 0 To dt.Rows.Count - 1
                        ' In integers, qty < warn + 1 means qty ≤ warn. Pwarn2 is tested first, so
                        ' each product falls in at most one badge. For example, qty 3 with Pwarn2
                        ' 5 counts in warning2, and qty 8 with Pwarn2 5 and Pwarn1 10 counts in
                        ' warning1.
                        If CInt(dt.Rows(j)("Pqty").ToString) < (CInt(dt.Rows(j)("Pwarn2").ToString) + 1) Then
                            warning2 = warning2 + 1
                        ElseIf CInt(dt.Rows(j)("Pqty").ToString) < (CInt(dt.Rows(j)("Pwarn1").ToString) + 1) Then
                            warning1 = warning1 + 1
                        End If
                    Next

                    Bwarn2.Text = warning2.ToString("#,##0")
                    Bwarn1.Text = warning1.ToString("#,##0")
                    ' Counts the grouped rows, which is one per sellable product that has stock
                    ' records.
                    ProductQty.Text = dt.Rows.Count.ToString("#,##0")
                Else
                    Dr.Close()
                    Bwarn1.Text = "0"
                    Bwarn2.Text = "0"
                End If
            End With
        Catch ex As Exception
            MsgBox("การค้นหาสินค้าผิดพลาด " & ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                ' Counts sellable products whose code never appears in salelist on any date. An
                ' aggregate with no GROUP BY returns one row, so the badge shows the count even
                ' when it is 0.
                .CommandText = "SELECT " _
                    & "count(p.Pcode) " _
                    & "from product p " _
                    & "where (p.Pcode NOT IN(SELECT salelist.Pcode FROM salelist)) " _
                    & "AND (p.Pnosale IS NULL OR p.Pnosale='0')"
                Dr = .ExecuteReader
                If Dr.HasRows Then
                    Dim dt As New DataTable
                    dt.Clear()
                    dt.Load(Dr)
                    Dr.Close()
                    BnoActive.Text = dt.Rows(0)(0).ToString
                Else
                    Dr.Close()
                    BnoActive.Text = "0"
                End If
            End With
        Catch ex As Exception
            MsgBox("การค้นหาสินค้าผิดพลาด " & ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    ''' <summary>
    ''' Adds up today's sales totals by payment type for the summary panel.
    ''' </summary>
    Public Sub showType_summary()
        Dim total_cash As Double = 0
        Dim total_credit As Double = 0
        Dim total_transfer As Double = 0
        Dim total_cheque As Double = 0
        Dim total_total As Double
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                ' Builds one row per sale. PRE_DIS sums qty × (price − Sdiscount). DISCOUNT is
                ' Sdis summed and divided by its count, which is its mean over the sale's rows.
                ' When the mean Svattype is 0, VAT is worked out from AFTER_DIS with vat_div and
                ' TOTAL stays AFTER_DIS. Otherwise VAT is added on top; for example, AFTER_DIS 100
                ' with Svat 7 gives VAT 7 and TOTAL 107. Cancelled sales are excluded, and both
                ' ends of BETWEEN are frmMain's current day, written month first with dten.
                .CommandText = "select " _
                & "s.Sid," _
                & "s.SIV," _
                & "s.Sdate," _
                & "s.Scash_credit," _
                & "sum((s.Sqty * s.Sprice) - (s.Sqty * s.Sdiscount)) AS PRE_DIS," _
                & "sum(s.Sdis) / COUNT(s.Sdis)AS DISCOUNT," _
                & "val(PRE_DIS - DISCOUNT)AS AFTER_DIS," _
                & "IIF((sum(s.Svattype) / COUNT(s.Svattype))=0,val(AFTER_DIS) - (val(AFTER_DIS) / " & vat_div & ") * 100,(val(AFTER_DIS)) * (sum(s.Svat) / COUNT(s.Svat)) / 100)AS VAT," _
                & "IIF(sum(s.Svattype) / COUNT(s.Svattype)=0,val(AFTER_DIS),val(AFTER_DIS + VAT))AS TOTAL," _
                & "sum(s.Sqty * s.Scost)AS TOTALCOST," _
                & "s.Sstatus " _
                & "From salelist s where s.Sid NOT IN(select Sid from salecancel) " _
                & "and (s.Sdate BETWEEN #" & frmMain.dtpDateNow.Value.ToString("MM-dd-yyyy", dten) & "# AND #" & frmMain.dtpDateNow.Value.ToString("MM-dd-yyyy", dten) & "#)"
                .CommandText &= " group by s.Sid,s.SIV,s.Sdate,s.Scash_credit,s.Sstatus"
                Dr = .ExecuteReader
                If Dr.HasRows Then
                    Dim dt As New DataTable
                    dt.Clear()
                    dt.Load(Dr)
                    Dr.Close()
                    ' Codes 0 to 3 go to cash, credit, transfer and cheque. A row with any other
                    ' code is added nowhere, so it is also missing from the overall total.
                    For j As Integer = 0 To dt.Rows.Count - 1
                        If dt.Rows(j)("Scash_credit").ToString = "0" Then
                            total_cash += Val(dt.Rows(j)("TOTAL"))
                        ElseIf dt.Rows(j)("Scash_credit").ToString = "1" Then
                            total_credit += Val(dt.Rows(j)("TOTAL"))
                        ElseIf dt.Rows(j)("Scash_credit").ToString = "2" Then
                            total_transfer += Val(dt.Rows(j)("TOTAL"))
                        ElseIf dt.Rows(j)("Scash_credit").ToString = "3" Then
                            total_cheque += Val(dt.Rows(j)("TOTAL"))
                        End If
                    Next
                    Tcash.Text = total_cash.ToString("#,##0.00")
                    Tcredit.Text = total_credit.ToString("#,##0.00")
                    Ttransfer.Text = total_transfer.ToString("#,##0.00")
                    Tcheque.Text = total_cheque.ToString("#,##0.00")
                    ' The overall total is the sum of the four buckets, not of every row.
                    total_total = (total_cash + total_credit + total_transfer + total_cheque)
                    Ttype_total.Text = total_total.ToString("#,##0.00")
                Else
                    Dr.Close()
                    Tcash.Text = "0.00"
                    Tcredit.Text = "0.00"
                    Ttransfer.Text = "0.00"
                    Tcheque.Text = "0.00"
                    Ttype_total.Text = "0.00"
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Lists today's ten best-selling items by summed quantity, with rank numbers in the row
    ''' headers.
    ''' </summary>
    Public Sub showTopSale()
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                ' Grouping by name and unit means a product sold in two units appears as two
                ' separate rows.
                .CommandText = "SELECT " _
                    & "DISTINCTROW top 10" _
                    & " p.Pname1," _
                    & " Sum(sl.Sqty) AS Sqty," _
                    & " sl.Sunit" _
                    & " FROM (producttype pt INNER JOIN product p ON pt.type_id = p.type_id) INNER JOIN salelist sl ON p.Pcode = sl.Pcode"
                ' Only sales dated frmMain's current day that are not in salecancel.
                .CommandText &= " WHERE (sl.Sdate Between #" & frmMain.dtpDateNow.Value.ToString("MM-dd-yyyy", dten) & "# AND #" & frmMain.dtpDateNow.Value.ToString("MM-dd-yyyy", dten) & "#) AND sl.Sid NOT IN(select Sid From salecancel)"
                .CommandText &= " GROUP BY p.Pname1, sl.Sunit ORDER BY Sum(sl.Sqty) DESC"
                Dr = .ExecuteReader
                If Dr.HasRows Then
                    Dim dt As New DataTable
                    dt.Clear()
                    dt.Load(Dr)
                    Dr.Close()
                    With dgvTopSale
                        .DataSource = dt
                        .Columns("Pname1").FillWeight = 380
                        .Columns("Sqty").FillWeight = 80
                        .Columns("Sqty").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    End With

                    ' Numbers the rows 1, 2, 3… in query order, which is by quantity descending,
                    ' so the header shows each item's rank. The grid's blank new row is skipped.
                    dgvTopSale.TopLeftHeaderCell.Value = "#"
                    Dim i As Integer = 1 'หัวตาราง
                    For Each row As DataGridViewRow In dgvTopSale.Rows
                        If row.IsNewRow Then
                            Continue For
                        End If
                        row.HeaderCell.Value = i.ToString
                        i += 1
                    Next
                Else
                    Dr.Close()
                    ' Clearing the data source empties the grid when there are no sales today.
                    dgvTopSale.DataSource = Nothing
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Lists customers with an open balance, largest first, and shows the total of those balances.
    ''' </summary>
    Public Sub showSaleCredit()
        Dim total As Double
        Try
            With Cmd
                .CommandType = CommandType.Text
                .Parameters.Clear()
                .Connection = Conn
                ' Joins on cus_id, keeps only rows where Pafterpaid is above zero and not
                ' cancelled, and sums them per customer.
                .CommandText = "select ps.cus_id,c.cus_name,SUM(ps.Pafterpaid) AS Pafterpaid from paidsum ps,customer c where ps.cus_id=c.cus_id"
                .CommandText &= " and ps.Pafterpaid>0 and ps.Sid NOT IN(select Sid From salecancel) group by ps.cus_id,c.cus_name ORDER BY SUM(ps.Pafterpaid) DESC"
                Dr = .ExecuteReader
                If Dr.HasRows Then
                    Dim dt As New DataTable
                    dt.Clear()
                    dt.Load(Dr)
                    Dr.Close()
                    With dgvSaleCredit
                        .DataSource = dt
                        .Columns("cus_id").Visible = False
                        .Columns("cus_name").HeaderText = "ชื่อลูกค้า"
                        .Columns("cus_name").FillWeight = 250
                        .Columns("Pafterpaid").HeaderText = "ยอดคงเหลือ"
                        .Columns("Pafterpaid").DefaultCellStyle.Format = "#,##0.00"
                        .Columns("Pafterpaid").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        ' The total is read back from the grid cells. The cell format affects
                        ' display only, so each Value is the raw number. Because of the > 0
                        ' filter, only positive balances are summed.
                        For i As Integer = 0 To .RowCount - 1
                            total += CDbl(.Rows(i).Cells("Pafterpaid").Value.ToString)
                        Next
                        Tafterpaid.Text = total.ToString("#,##0.00")
                    End With
                Else
                    Dr.Close()
                    dgvSaleCredit.DataSource = Nothing
                    Tafterpaid.Text = "0.00"
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, msgbox_error)
        End Try
    End Sub

    ''' <summary>
    ''' Draws qty_day points, one per day from dtpYearSelect, with one query per day. Each pass
    ''' moves dtpYearSelect forward a day, so it ends one day past the range; this is why every load
    ''' method sets it again before calling here.
    ''' </summary>
    Public Sub showChart(ByVal qty_day As Integer)
        StartDate = dtpYearSelect.Value
        Try
            Dim showDate As String = "" 'แสดง
            Dim total_chart As Double
            ' Clears the old points so a redraw replaces the series rather than extending it.
            Chart1.Series(0).Points.Clear()
            For i As Integer = 0 To qty_day - 1
                total_chart = 0
                Dim SetDateBegin As DateTime = dtpYearSelect.Value
                With Cmd
                    .CommandType = CommandType.Text
                    .Parameters.Clear()
                    .Connection = Conn
                    ' Uses the same per-sale formulas as the summary. The inner join with customer
                    ' leaves out sales whose cus_id has no customer row.
                    .CommandText = "select s.Sid,s.SIV,s.Sdate,c.cus_name,s.Sdue_date,sum((s.Sqty * s.Sprice) - (s.Sqty * s.Sdiscount)) AS PRE_DIS,sum(s.Sdis) / COUNT(s.Sdis)AS DISCOUNT,val(PRE_DIS - DISCOUNT)AS AFTER_DIS,IIF((sum(s.Svattype) / COUNT(s.Svattype))=0,val(AFTER_DIS) - (val(AFTER_DIS) / " & vat_div & ") * 100,(val(AFTER_DIS)) * (sum(s.Svat) / COUNT(s.Svat)) / 100)AS VAT,IIF(sum(s.Svattype) / COUNT(s.Svattype)=0,val(AFTER_DIS),val(AFTER_DIS + VAT))AS TOTAL,sum(s.Sqty * s.Scost)AS TOTALCOST,s.Sstatus From salelist s,customer c where s.cus_id=c.cus_id and s.Sid NOT IN(select Sid from salecancel)"
                    .CommandText &= " and (s.Sdate BETWEEN #" & SetDateBegin.ToString("MM-dd-yyyy", dten) & "# AND #" & SetDateBegin.ToString("MM-dd-yyyy", dten) & "#) group by s.Sid,s.SIV,c.cus_name,s.Sdate,s.Sdue_date,s.Sstatus"
                    ' The axis label is day/month, so the 4th of March shows as 4/3.
                    showDate = SetDateBegin.Date.ToString("d/M")
                    Dr = .ExecuteReader
                    If Dr.HasRows Then
                        Dim dt As New DataTable
                        dt.Clear()
                        dt.Load(Dr)
                        Dr.Close()
                        For j As Integer = 0 To dt.Rows.Count - 1
                            total_chart += CDbl(dt.Rows(j)("TOTAL"))
                        Next
                    Else
                        Dr.Close()
                    End If
                End With
                ' A day with no sales still gets a point with value 0, so the chart always has
                ' qty_day points.
                Chart1.Series("Series1").Points.AddXY(showDate, total_chart)
                ' Line, column, spline and bar (indexes 0 to 3) show the period as the legend
                ' text. For pie and doughnut, the #LABEL keyword lets each slice's legend entry
                ' show its own day label.
                If CBchartType.SelectedIndex = 0 Or CBchartType.SelectedIndex = 1 Or CBchartType.SelectedIndex = 2 Or CBchartType.SelectedIndex = 3 Then
                    If search_number = 31 Then
                        Chart1.Series("Series1").LegendText = "เดือนปัจจุบัน"
                    ElseIf search_number = 32 Then
                        Chart1.Series("Series1").LegendText = "เดือนก่อน"
                    Else
                        Chart1.Series("Series1").LegendText = "" & qty_day & " วันก่อน"
                    End If
                ElseIf CBchartType.SelectedIndex = 4 Or CBchartType.SelectedIndex = 5 Then
                    Chart1.Series("Series1").LegendText = "#LABEL"
                End If
                If search_number = 31 Then
                    lblTopic.Text = "สรุปยอดขายสินค้าเดือนปัจจุบัน (" & StartDate.ToString("MMMM yyyy") & ")"
                ElseIf search_number = 32 Then
                    lblTopic.Text = "สรุปยอดขายสินค้าเดือนก่อน (" & StartDate.ToString("MMMM yyyy") & ")"
                Else
                    ' For seven days starting on the 4th, the range shown runs from the 4th to the
                    ' 10th (StartDate plus qty_day − 1).
                    lblTopic.Text = "สรุปยอดขายสินค้า " & qty_day.ToString & " วันก่อน (" & StartDate.AddDays(0).ToString("d/M/yyyy") & " - " & StartDate.AddDays(qty_day - 1).ToString("d/M/yyyy") & ")"
                End If
                Chart1.ChartAreas("ChartArea1").AxisY.LabelStyle.Format = "#,##0"
                ' Moves to the next day for the next pass.
                dtpYearSelect.Value = dtpYearSelect.Value.AddDays(1)
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Changes the series type and then redraws the period in search_number. Because it holds
    ''' exactly one value, at most one load call runs.
    ''' </summary>
    Private Sub CBchartType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBchartType.SelectedIndexChanged
        With Chart1.Series(0)
            If CBchartType.SelectedIndex = 0 Then
                .ChartType = DataVisualization.Charting.SeriesChartType.Line
            ElseIf CBchartType.SelectedIndex = 1 Then
                .ChartType = DataVisualization.Charting.SeriesChartType.Column
            ElseIf CBchartType.SelectedIndex = 2 Then
                .ChartType = DataVisualization.Charting.SeriesChartType.Spline
            ElseIf CBchartType.SelectedIndex = 3 Then
                .ChartType = DataVisualization.Charting.SeriesChartType.Bar
            ElseIf CBchartType.SelectedIndex = 4 Then
                .ChartType = DataVisualization.Charting.SeriesChartType.Pie
            ElseIf CBchartType.SelectedIndex = 5 Then
                .ChartType = DataVisualization.Charting.SeriesChartType.Doughnut
            End If
            If search_number = 7 Then load7()
            If search_number = 15 Then load15()
            If search_number = 30 Then load30()
            If search_number = 31 Then load31()
            If search_number = 32 Then load32()
        End With
    End Sub

    ''' <summary>
    ''' Combo positions 0 to 4 choose 7, 15 or 30 days, the current month, or the previous month.
    ''' </summary>
    Private Sub CBchartPeriod_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBchartPeriod.SelectedIndexChanged
        If CBchartPeriod.SelectedIndex = 0 Then
            load7()
        ElseIf CBchartPeriod.SelectedIndex = 1 Then
            load15()
        ElseIf CBchartPeriod.SelectedIndex = 2 Then
            load30()
        ElseIf CBchartPeriod.SelectedIndex = 3 Then
            load31()
        ElseIf CBchartPeriod.SelectedIndex = 4 Then
            load32()
        End If
    End Sub

    ''' <summary>
    ''' Clips the control to a rounded rectangle whose corners are quarter arcs inside 5×5 boxes,
    ''' joined by straight edges along the sides.
    ''' </summary>
    Private Sub BorderRadius5(ByVal obj As Control)
        Dim path As New GraphicsPath
        path.StartFigure()
        path.AddArc(New Rectangle(0, 0, 5, 5), 180, 90)
        path.AddLine(5, 0, obj.Width - 5, 0)
        path.AddArc(New Rectangle(obj.Width - 5, 0, 5, 5), -90, 90)
        path.AddLine(obj.Width, 5, obj.Width, obj.Height - 5)
        path.AddArc(New Rectangle(obj.Width - 5, obj.Height - 5, 5, 5), 0, 90)
        path.AddLine(obj.Width - 5, obj.Height, 5, obj.Height)
        path.AddArc(New Rectangle(0, obj.Height - 5, 5, 5), 90, 90)
        path.CloseFigure()
        obj.Region = New Region(path)
    End Sub

    Private Sub PanelTopSale_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PanelTopSale.Paint, PanelSaleCredit.Paint, PanelChart.Paint, PanelSummary.Paint, PanelAllProduct.Paint

    End Sub

    ''' <summary>
    ''' Toggles the chart panel between filling its parent and its designer layout, and swaps the
    ''' button image to show which state is active.
    ''' </summary>
    Private Sub Bchartfull_Click(sender As System.Object, e As System.EventArgs) Handles Bchartfull.Click
        If PanelChart.Dock = DockStyle.Fill Then
            PanelChart.Dock = DockStyle.None
            Bchartfull.Image = My.Resources.maximize_box2_black
        Else
            PanelChart.Dock = DockStyle.Fill
            Bchartfull.Image = My.Resources.maximize_box1_black
        End If
    End Sub

    Private Sub tmrCountdown_Tick(sender As System.Object, e As System.EventArgs) Handles tmrCountdown.Tick

        ' Measured against the wall clock, so the label stays correct even if ticks arrive late.
        Dim TimeLeft As TimeSpan = TargetDT.Subtract(DateTime.Now)

        If TimeLeft.TotalMilliseconds > 0 Then
            ' The escaped colon is needed in a custom TimeSpan format; 14 minutes 59 seconds shows
            ' as 14:59.
            Brefresh.Text = TimeLeft.ToString("mm\:ss")
        Else
            ' The timer is stopped first so no further tick can start a second rebuild while this
            ' one runs.
            tmrCountdown.Stop()
            ' The order matters: old controls are disposed, InitializeComponent creates new ones,
            ' and Load then refills them and starts the new timer.
            ClearAndDisposeControls()
            InitializeComponent()
            frmUCdashboard_Load(e, e)
        End If
    End Sub

    Private Sub Brefresh_Click(sender As System.Object, e As System.EventArgs) Handles Brefresh.Click
        ' Rebuilds at once, and Load sets a new TargetDT, which restarts the countdown.
        ClearAndDisposeControls()
        InitializeComponent()
        frmUCdashboard_Load(e, e)
    End Sub

    Private Sub ClearAndDisposeControls()
        ' The timer is a component, not a member of Controls, so it has to be stopped and disposed
        ' separately.
        tmrCountdown.Stop()
        tmrCountdown.Dispose()
        ' Copies the controls into an array because Clear empties the collection; the array still
        ' holds every old control so each one can be disposed.
        Dim oldControls(Controls.Count - 1) As Control
        Controls.CopyTo(oldControls, 0)
        Controls.Clear()
        For Each oldControl As Control In oldControls
            oldControl.Dispose()
        Next
    End Sub
End Class
