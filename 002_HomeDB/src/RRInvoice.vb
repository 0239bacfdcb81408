' Builds weekly customer invoices from XML tables. On load it reads the next invoice number, the
' walk, boarding, customer, transaction and rate tables, and fills the customer list from walk and
' boarding bookings. The date picker is pulled back to a Monday on load and on every change, and
' that Monday marks the invoice week. Print and Save both go through PrepareExport, which calls
' Generate for the chosen customer or once per listed customer. Generate builds transaction rows
' from the walk schedules and boarding stays due that week, prices them from the rate tables,
' hands text lines to one InvoiceDocument per customer and writes the advanced invoice number back
' to disk.
Namespace HomeDB
Public Class RRInvoice

    ''' <summary>
    ''' Passed unchanged to each InvoiceDocument; the Print button asks for printing and saving, the
    ''' Save button for saving only.
    ''' </summary>
    Public Enum ExportMethod
        PrintAndSave = 0
        SaveOnly = 1
    End Enum

#Region "Variable Declarations"

        ''' <summary>
        ''' Holds the whole text of Config.txt, read once on load.
        ''' </summary>
        Dim txt As String

        ''' <summary>
        ''' Number for the next invoice. It is read from InvoicePos.txt on load, raised by one for
        ''' each invoice that gets lines, and written back at the end of each Generate call.
        ''' </summary>
        Dim InvPos As Integer
        Dim sr As IO.StreamReader
        Dim sr2 As IO.StreamReader

        ''' <summary>
        ''' Its schema comes from Transactions.xsd on load. The rows read with it are cleared at the
        ''' start of every Generate call, so from then on it holds only rows that call builds.
        ''' </summary>
        Dim dsTransactions As New DataSet
        ''' <summary>
        ''' Walk schedules. Generate moves their Next Invoice dates forward and writes the whole set
        ''' back to Walks.xml.
        ''' </summary>
        Dim dsWalks As New DataSet
        Dim dsCustomers As New DataSet
        ''' <summary>
        ''' Rate tables, searched by Description and by the Start Date and End Date range in
        ''' Generate.
        ''' </summary>
        Dim dsWalkCharges As New DataSet
        Dim dsBoardingCharges As New DataSet
        Dim dsBoarding As New DataSet

#End Region

    ''' <summary>
    ''' Any exception while reading the files or tables is shown in full in a message box, and the
    ''' rest of the loading is skipped.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Try
            ' Snaps the picker to a Monday before anything reads its value.
            MoveDate()
            If IO.File.Exists("Addons\RR Invoicing\Config.txt") = True Then

                sr = New IO.StreamReader("Addons\RR Invoicing\Config.txt")
                txt = sr.ReadToEnd
                sr.Close()
            Else
                MessageBox.Show("Cannot find Transaction table", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            sr.Dispose()
            If IO.File.Exists("Addons\RR Invoicing\InvoicePos.txt") = True Then

                sr2 = New IO.StreamReader("Addons\RR Invoicing\InvoicePos.txt")
                Dim PosText As String = sr2.ReadToEnd
                sr2.Close()
                ' The file text is converted implicitly to Integer. Text that is not a whole
                ' number throws and lands in the Catch below.
                InvPos = PosText
            Else
                MessageBox.Show("Cannot find invoice configuration", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            sr.Close()
            ' Every table comes from a fixed folder under the user's Documents. A schema is loaded
            ' before the data, so column types come from the .xsd and are not inferred.
            dsTransactions.ReadXmlSchema(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\HomeDB\DorreTia\" & "Transactions.xsd")
            dsTransactions.ReadXml(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\HomeDB\DorreTia\" & "Transactions.xml")
            dsWalks.ReadXmlSchema(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\HomeDB\DorreTia\" & "Walks.xsd")
            dsWalks.ReadXml(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\HomeDB\DorreTia\" & "Walks.xml")
            dsBoarding.ReadXmlSchema(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\HomeDB\DorreTia\" & "Boarding.xsd")
            dsBoarding.ReadXml(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\HomeDB\DorreTia\" & "Boarding.xml")
            ' Customers has no schema loaded, so its columns are inferred from the XML itself.
            dsCustomers.ReadXml(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\HomeDB\DorreTia\" & "Customers.xml")

            dsWalkCharges.ReadXmlSchema(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\HomeDB\DorreTia\" & "Walk Charges.xsd")
            dsWalkCharges.ReadXml(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\HomeDB\DorreTia\" & "Walk Charges.xml")

            dsBoardingCharges.ReadXmlSchema(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\HomeDB\DorreTia\" & "Boarding Charges.xsd")
            dsBoardingCharges.ReadXml(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\HomeDB\DorreTia\" & "Boarding Charges.xml")

            ' The list is the union of the customer names in the walk and boarding rows. Null
            ' names are skipped, and duplicates that differ only in case are dropped, so "Smith"
            ' and "smith" give one entry, the first one seen.
            For x As Integer = 0 To dsWalks.Tables(0).Rows.Count - 1
                If Not IsDBNull(dsWalks.Tables(0).Rows(x)("Customer")) Then
                    If FindComboItem(cboCustomers, dsWalks.Tables(0).Rows(x)("Customer")) = False Then
                        cboCustomers.Items.Add(dsWalks.Tables(0).Rows(x)("Customer"))
                    End If
                End If
            Next
            For x As Integer = 0 To dsBoarding.Tables(0).Rows.Count - 1
                If Not IsDBNull(dsBoarding.Tables(0).Rows(x)("Customer")) Then
                    If FindComboItem(cboCustomers, dsBoarding.Tables(0).Rows(x)("Customer")) = False Then
                        cboCustomers.Items.Add(dsBoarding.Tables(0).Rows(x)("Customer"))
                    End If
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Compares the item text against each entry's ToString without regard to case, one entry at a
    ''' time. Returns False for an empty list.
    ''' </summary>
    Private Function FindComboItem(ByRef cbo As ComponentFactory.Krypton.Toolkit.KryptonComboBox, ByVal Item As String) As Boolean
        For y As Integer = 0 To cbo.Items.Count - 1
            If Item.ToLower = cbo.Items(y).ToString.ToLower Then
                Return True
            End If
        Next

        Return False
    End Function

    ''' <summary>
    ''' Adds InvoiceFreq transaction rows for one weekday of walk row ix, each a week apart from
    ''' TrDate. With TrDate on Tuesday the 4th and InvoiceFreq 3, rows are dated the 4th, 11th and
    ''' 18th. A frequency of 0 or less adds none. Each value is written to the last row of the
    ''' table, which is the row just added.
    ''' </summary>
    Private Sub SetWalkTransaction(ByVal TrDate As Date, ByVal InvoiceFreq As Integer, ByVal ix As Integer)
        For z As Integer = 1 To InvoiceFreq
            dsTransactions.Tables(0).Rows.Add()
            dsTransactions.Tables(0).Rows(dsTransactions.Tables(0).Rows.Count - 1)("Customer") = dsWalks.Tables(0).Rows(ix)("Customer")
            dsTransactions.Tables(0).Rows(dsTransactions.Tables(0).Rows.Count - 1)("Service") = dsWalks.Tables(0).Rows(ix)("Service")
            dsTransactions.Tables(0).Rows(dsTransactions.Tables(0).Rows.Count - 1)("Date") = TrDate.AddDays((z - 1) * 7)
            dsTransactions.Tables(0).Rows(dsTransactions.Tables(0).Rows.Count - 1)("{Auto Gen}") = True
        Next
    End Sub


    ''' <summary>
    ''' The combo text "ALL" makes every customer eligible; any other text must match a customer
    ''' Name. For each eligible customer, Generate adds that week's boarding and walk transactions
    ''' and then turns the customer's rows into invoice lines.
    ''' </summary>
    Private Sub Generate(ByVal Method As ExportMethod)

        ' Clearing first means rows from an earlier call, such as the previous customer when
        ' PrepareExport loops, never reach this run's invoices.
        dsTransactions.Tables(0).Rows.Clear()

        ' This check comes before the buttons are disabled and before the Try, so leaving here
        ' needs no re-enabling.
        If cboCustomers.Text = "" Then
            MessageBox.Show("Please select an option from the Customers drop down.", "Stop", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            Exit Sub
        End If

        lblStatus.Text = "Generating invoices, please wait..."
        btnSave.Enabled = False
        btnPrint.Enabled = False
        btnClose.Enabled = False
        ' DoEvents lets the status text and the disabled buttons repaint before the long loop
        ' blocks the UI thread.
        Application.DoEvents()
        Try

        ' Formatting the date as long date text and parsing it back with " 00:00" drops the time
        ' of day. dDay is then midnight of the selected Monday and compares equal to other dates
        ' normalised the same way.
        Dim dDay As Date = CDate(dtpDate.Value.ToLongDateString & " 00:00")
        Dim EndDay As Date = CDate(dtpDate.Value.AddDays(7).ToLongDateString & " 00:00")

        For Each dr As DataRow In dsCustomers.Tables(0).Rows

            ' These totals are declared inside the customer loop, so they start fresh for every
            ' customer row and cannot carry into the next invoice.
            Dim DiscountId As Decimal = 0
            Dim BoardingCharge As Decimal = 0
            Dim BoardingDays As Integer = 0
            Dim boardingservice As String = ""
            Dim iSDate As Date
            Dim FinishDate As Date
            If Not IsDBNull(dr("Name")) Then

                Dim Name As String = dr("Name")

                Dim CanGo As Boolean = False

                If cboCustomers.Text = "ALL" Then
                    CanGo = True
                Else
                    If dr("Name") = cboCustomers.Text Then
                        CanGo = True
                    End If
                End If

                If CanGo = True Then


                    ' A boarding row is billed in the week whose Monday equals its Invoice Date.
                    ' The stay is priced and recorded as one transaction dated on its End Date.
                    For u As Integer = 0 To dsBoarding.Tables(0).Rows.Count - 1
                        If Not IsDBNull(dsBoarding.Tables(0).Rows(u)("Customer")) Then
                            If dsBoarding.Tables(0).Rows(u)("Customer") = dr("Name") Then
                                Dim fdate As Date = CDate(CDate(dsBoarding.Tables(0).Rows(u)("Invoice Date")).ToLongDateString & " 00:00")
                                If fdate = dDay Then


                                    iSDate = CDate(CDate(dsBoarding.Tables(0).Rows(u)("Start Date")).ToLongDateString & " 00:00")
                                    FinishDate = CDate(CDate(dsBoarding.Tables(0).Rows(u)("End Date")).ToLongDateString & " 00:00")
                                    ' Counts the days strictly between start and end. A stay from
                                    ' the 1st to the 4th counts the 2nd and 3rd, giving 2. An end
                                    ' date on, or the day after, the start date gives 0.
                                    Dim b As Date = iSDate.AddDays(1)
                                    Do While b < FinishDate
                                        BoardingDays = BoardingDays + 1
                                        b = b.AddDays(1)
                                    Loop
                                    boardingservice = dsBoarding.Tables(0).Rows(u)("Service")

                                    If BoardingDays = 0 Then

                                        ' A stay with no days between start and end is charged a
                                        ' flat 18, without consulting the rate table.
                                        BoardingCharge = 18
                                    Else

                                        ' The first rate row whose Description matches the service,
                                        ' whose Start Date is on or before the end of the stay and
                                        ' whose End Date, if any, is not before it sets the charge,
                                        ' so row order in the table matters. If no row matches, the
                                        ' charge stays 0 and the stay line is left off the invoice.
                                        For Each br As DataRow In dsBoardingCharges.Tables(0).Rows
                                            If Not IsDBNull(br("Description")) Then
                                                Dim Readable As Boolean = True
                                                If IsDBNull(br("Start Date")) Then
                                                    Readable = False
                                                End If
                                                If Readable = True AndAlso br("Description") = boardingservice Then
                                                    If FinishDate >= CDate(CDate(br("Start Date")).ToLongDateString & " 00:00") Then
                                                        Dim RB2 As Boolean = False


                                                        If IsDBNull(br("End Date")) Then
                                                            RB2 = True
                                                        Else
                                                            ' Adding one day to End Date makes the end
                                                            ' inclusive. A rate ending on the 31st still covers
                                                            ' a stay finishing on the 31st, because midnight on
                                                            ' the 31st is before midnight on the 1st.
                                                            If FinishDate < CDate(CDate(br("End Date")).AddDays(1).ToLongDateString & " 00:00") Then
                                                                RB2 = True
                                                            End If
                                                        End If


                                                        If RB2 = True Then
                                                            BoardingCharge = br("Charge")


                                                            ' The matched daily rate is multiplied by the
                                                            ' counted days, so 20 per day over 3 days gives 60.
                                                            ' GoTo ends the search at the first match.
                                                            BoardingCharge = BoardingCharge * BoardingDays
                                                            GoTo Skip
                                                        End If
                                                    End If

                                                End If
                                            End If
                                        Next
Skip:


                                        ' The stay also becomes a transaction row, so it appears
                                        ' in the dated line list below. Its price is carried
                                        ' separately in BoardingCharge.
                                        dsTransactions.Tables(0).Rows.Add()
                                        dsTransactions.Tables(0).Rows(dsTransactions.Tables(0).Rows.Count - 1)("Customer") = dsBoarding.Tables(0).Rows(u)("Customer")
                                        dsTransactions.Tables(0).Rows(dsTransactions.Tables(0).Rows.Count - 1)("Service") = dsBoarding.Tables(0).Rows(u)("Service")
                                        dsTransactions.Tables(0).Rows(dsTransactions.Tables(0).Rows.Count - 1)("Date") = FinishDate
                                        dsTransactions.Tables(0).Rows(dsTransactions.Tables(0).Rows.Count - 1)("{Auto Gen}") = True
                                    End If


                                End If
                            End If
                        End If
                    Next


                    ' A walk row is due when its Next Invoice date falls on the selected Monday.
                    ' Both sides are compared as long date text, so times of day are ignored.
                    For u As Integer = 0 To dsWalks.Tables(0).Rows.Count - 1
                        If Not IsDBNull(dsWalks.Tables(0).Rows(u)("Next Invoice")) AndAlso dtpDate.Value.ToLongDateString & " 00:00" = CDate(dsWalks.Tables(0).Rows(u)("Next Invoice")).ToLongDateString & " 00:00" Then
                            Dim InvoiceFrequency As Integer = 0
                            If IsDBNull(dsWalks.Tables(0).Rows(u)("Invoice Freq.")) Then
                                InvoiceFrequency = 1
                            Else
                                InvoiceFrequency = dsWalks.Tables(0).Rows(u)("Invoice Freq.")
                            End If

                            ' The next due date moves forward by the frequency in weeks, so
                            ' frequency 2 on Monday the 3rd gives Monday the 17th. A null
                            ' frequency counts as 1.
                            Dim iDate As Date = dtpDate.Value.AddDays(InvoiceFrequency * 7)

                            If Not IsDBNull(dsWalks.Tables(0).Rows(u)("Customer")) Then
                                If dsWalks.Tables(0).Rows(u)("Customer") = dr("Name") Then
                                    Dim WalkDay As Date = dDay
                                    ' Walks.xml is rewritten at once for each due row. The
                                    ' advanced date stays saved even if a later step throws and no
                                    ' invoice is produced, and a second run for the same Monday no
                                    ' longer finds the row due.
                                    dsWalks.Tables(0).Rows(u)("Next Invoice") = iDate
                                    dsWalks.WriteXml(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\HomeDB\DorreTia\" & "Walks.xml")
                                    If Not IsDBNull(dsWalks.Tables(0).Rows(u)("Discount")) Then
                                        ' The stored discount is made negative so it can be added
                                        ' directly to a total. A later due walk row for the same
                                        ' customer overwrites it.
                                        DiscountId = dsWalks.Tables(0).Rows(u)("Discount") * -1
                                    End If

                                    ' WalkDay starts on the Monday and moves one day after each
                                    ' flag, so MON through SUN map to Monday through Sunday of the
                                    ' week. Each set flag adds that weekday's walks for every week
                                    ' of the frequency.
                                    If Not IsDBNull(dsWalks.Tables(0).Rows(u)("MON")) Then
                                        If CBool(dsWalks.Tables(0).Rows(u)("MON")) = True Then
                                            SetWalkTransaction(WalkDay, InvoiceFrequency, u)
                                        End If
                                    End If
                                    WalkDay = WalkDay.AddDays(1)

                                    If Not IsDBNull(dsWalks.Tables(0).Rows(u)("TUE")) Then
                                        If CBool(dsWalks.Tables(0).Rows(u)("TUE")) = True Then
                                            SetWalkTransaction(WalkDay, InvoiceFrequency, u)
                                        End If
                                    End If
                                    WalkDay = WalkDay.AddDays(1)

                                    If Not IsDBNull(dsWalks.Tables(0).Rows(u)("WED")) Then
                                        If CBool(dsWalks.Tables(0).Rows(u)("WED")) = True Then
                                            SetWalkTransaction(WalkDay, InvoiceFrequency, u)
                                        End If
                                    End If
                                    WalkDay = WalkDay.AddDays(1)

                                    If Not IsDBNull(dsWalks.Tables(0).Rows(u)("THU")) Then
                                        If CBool(dsWalks.Tables(0).Rows(u)("THU")) = True Then
                                            SetWalkTransaction(WalkDay, InvoiceFrequency, u)
                                        End If
                                    End If
                                    WalkDay = WalkDay.AddDays(1)


                                    If Not IsDBNull(dsWalks.Tables(0).Rows(u)("FRI")) Then
                                        If CBool(dsWalks.Tables(0).Rows(u)("FRI")) = True Then
                                            SetWalkTransaction(WalkDay, InvoiceFrequency, u)
                                        End If
                                    End If
                                    WalkDay = WalkDay.AddDays(1)


                                    If Not IsDBNull(dsWalks.Tables(0).Rows(u)("SAT")) Then
                                        If CBool(dsWalks.Tables(0).Rows(u)("SAT")) = True Then
                                            SetWalkTransaction(WalkDay, InvoiceFrequency, u)
                                        End If
                                    End If
                                    WalkDay = WalkDay.AddDays(1)


                                    If Not IsDBNull(dsWalks.Tables(0).Rows(u)("SUN")) Then
                                        If CBool(dsWalks.Tables(0).Rows(u)("SUN")) = True Then
                                            SetWalkTransaction(WalkDay, InvoiceFrequency, u)
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    Next


                    ' Lines are built in an array that keeps one empty slot at the end. Each line
                    ' fills the last slot, then ReDim Preserve grows the array by one.
                    Dim ARRAY_INVOICE(0) As String


                    ' The invoice is created with the current InvPos before any lines exist. The
                    ' number is advanced below only if the invoice ends up with lines.
                    Dim Carry As New InvoiceDocument(InvPos, dDay, Method, Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\HomeDB\DorreTia\Invoices")


                    Dim DV As New DataView
                    DV.Table = dsTransactions.Tables(0)
                    ' With ALL, the view holds every customer's rows, so the Name check below
                    ' keeps only this customer's rows. Sorting by Date puts the lines in date
                    ' order.
                    If cboCustomers.Text <> "ALL" Then
                        ' Doubling single quotes stops a name that contains an apostrophe from
                        ' ending the filter's string literal.
                        DV.RowFilter = "Customer = '" & cboCustomers.Text.Replace("'", "''") & "'"
                    End If
                    DV.Sort = "Date"


                    For Each drv As DataRowView In DV
                        Dim Exported As Boolean = False

                        If Exported = False Then


                            'Region Declarations
                            Dim CustomerID As String

                            If Not IsDBNull(drv("Customer")) Then
                                If drv("Customer") = Name Then

                                    CustomerID = drv("Customer")

                                    ' Every row for the customer becomes a dated line priced from
                                    ' the walk rate table, and that includes the boarding row
                                    ' added above.
                                    Dim NewDay As Date = CDate(CDate(drv("Date")).ToLongDateString & " 00:00")

                                    Dim WalkService As String = drv("Service")
                                    Dim WalkCharge As String = "0.00"

                                    ' The first rate row whose Description matches the service,
                                    ' whose Start Date is on or before the walk day and whose End
                                    ' Date, if any, is not before it sets the price. If no row
                                    ' matches, the price stays "0.00".
                                    For Each wr As DataRow In dsWalkCharges.Tables(0).Rows
                                        If Not IsDBNull(wr("Description")) Then
                                            Dim Readable As Boolean = True
                                            If IsDBNull(wr("Start Date")) Then
                                                Readable = False
                                            End If
                                            If Readable = True AndAlso wr("Description") = WalkService Then
                                                If NewDay >= CDate(CDate(wr("Start Date")).ToLongDateString & " 00:00") Then
                                                    Dim RB2 As Boolean = False

                                                    If IsDBNull(wr("End Date")) Then
                                                        RB2 = True
                                                    Else
                                                        If NewDay < CDate(CDate(wr("End Date")).AddDays(1).ToLongDateString & " 00:00") Then
                                                            RB2 = True
                                                        End If
                                                    End If

                                                    If RB2 = True Then
                                                        WalkCharge = wr("Charge")
                                                        GoTo SkipWalk
                                                    End If
                                                End If
                                            End If
                                        End If
                                    Next
SkipWalk:

                                    Dim ID As String
                                    ' The ID is used to find the same row in the table again and
                                    ' stamp it as exported.
                                    ID = drv("ID")


                                    ' DayOfWeek.ToString gives the English enum name, such as
                                    ' Tuesday, whatever the current culture.
                                    Dim NewDayParseDay As String = NewDay.DayOfWeek.ToString

                                    Dim strDayNumberEnding As String = ""
                                    ' The 11th, 12th and 13th fall to Case Else and get "th",
                                    ' while the 21st, 22nd, 23rd and 31st get "st", "nd" and "rd".
                                    Select Case NewDay.Day
                                        Case 1, 21, 31
                                            strDayNumberEnding = "st"
                                        Case 2, 22
                                            strDayNumberEnding = "nd"
                                        Case 3, 23
                                            strDayNumberEnding = "rd"
                                        Case Else
                                            strDayNumberEnding = "th"
                                    End Select


                                    Dim MonthParse As String = ""
                                    Select Case NewDay.Month
                                        Case 1
                                            MonthParse = "January"
                                        Case 2
                                            MonthParse = "February"
                                        Case 3
                                            MonthParse = "March"
                                        Case 4
                                            MonthParse = "April"
                                        Case 5
                                            MonthParse = "May"
                                        Case 6
                                            MonthParse = "June"
                                        Case 7
                                            MonthParse = "July"
                                        Case 8
                                            MonthParse = "August"
                                        Case 9
                                            MonthParse = "September"
                                        Case 10
                                            MonthParse = "October"
                                        Case 11
                                            MonthParse = "November"
                                        Case 12
                                            MonthParse = "December"
                                    End Select
                                    ' Produces text such as "Tuesday 4th March||Half hour~12.50":
                                    ' the date, then the service after "||", then the price after
                                    ' "~".
                                    ARRAY_INVOICE(ARRAY_INVOICE.Length - 1) = NewDayParseDay & " " & NewDay.Day.ToString & strDayNumberEnding & " " & MonthParse & "||" & WalkService & "~" & WalkCharge
                                    ReDim Preserve ARRAY_INVOICE(ARRAY_INVOICE.Length)

                                    ' Stamps the source row with the invoice number it is going
                                    ' onto and with the current time.
                                    For xx As Integer = 0 To dsTransactions.Tables(0).Rows.Count - 1
                                        If dsTransactions.Tables(0).Rows(xx)("ID") = ID Then
                                            dsTransactions.Tables(0).Rows(xx)("Exported") = CBool("true")
                                            dsTransactions.Tables(0).Rows(xx)("Invoice No.") = InvPos
                                            dsTransactions.Tables(0).Rows(xx)("Printed Date") = Now
                                            Exit For
                                        End If
                                    Next
                                End If
                            End If
                        End If
                    Next


                    ' The boarding line puts the service and the date range before "||", leaves
                    ' nothing between "||" and "~", and shows the total stay charge after "~". It
                    ' is added only when a positive charge was found.
                    If BoardingCharge > 0 Then
                        ARRAY_INVOICE(ARRAY_INVOICE.Length - 1) = boardingservice & " : " & iSDate.ToShortDateString & " to " & FinishDate.ToShortDateString & "||~" & CDec(BoardingCharge)
                        ReDim Preserve ARRAY_INVOICE(ARRAY_INVOICE.Length)
                    End If
                    ' The spare slot is either filled with the discount line or cut off. ReDim to
                    ' Length - 2 leaves Length - 1 elements, so three lines in a four-slot array
                    ' are trimmed to three, and with no lines and no discount the array becomes
                    ' empty.
                    If DiscountId < 0 Then
                        ARRAY_INVOICE(ARRAY_INVOICE.Length - 1) = "Discount applied||~" & DiscountId
                    Else
                        ReDim Preserve ARRAY_INVOICE(ARRAY_INVOICE.Length - 2)
                    End If

                    ' An empty array means nothing was due for this customer this week. No invoice
                    ' is handed over and InvPos is not used up.
                    If ARRAY_INVOICE.Length > 0 Then
                        Carry.InvoiceLines = ARRAY_INVOICE
                        Carry.CustomerName = Name
                        ' AddValues receives the negative discount, or 0 when there is none.
                        Carry.AddValues(DiscountId)

                        InvPos = InvPos + 1

                    End If


                End If
            End If


        Next


            ' The counter file is written once per Generate call, after all customers. An
            ' exception before this point skips the write, but any Walks.xml changes already made
            ' stay.
            Dim sw As New IO.StreamWriter("Addons\RR Invoicing\InvoicePos.txt", False)
            sw.Write(CStr(InvPos))
            sw.Close()

            lblStatus.Text = "Finished!"
            Application.DoEvents()

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        Finally

            ' Finally re-enables the buttons whether generation finished or failed.
            btnSave.Enabled = True
            btnPrint.Enabled = True
            btnClose.Enabled = True

        End Try

    End Sub

    ''' <summary>
    ''' With chALL checked, each combo entry is selected in turn and Generate runs once for it, so
    ''' every customer gets a separate run with freshly cleared transactions. DoEvents lets the
    ''' selection update cboCustomers.Text before Generate reads it. Otherwise a single run uses the
    ''' current combo text.
    ''' </summary>
    Private Sub PrepareExport(ByVal Method As ExportMethod)
        If chALL.Checked = True Then
            For x As Integer = 0 To cboCustomers.Items.Count - 1
                cboCustomers.SelectedIndex = x
                Application.DoEvents()
                Generate(Method)
            Next
        Else
            Generate(Method)
        End If
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        PrepareExport(ExportMethod.PrintAndSave)
    End Sub

    Private Sub dtpDate_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles dtpDate.ValueChanged
        MoveDate()
    End Sub

    ''' <summary>
    ''' Steps back one day at a time to the Monday on or before the picked date, so Thursday the 6th
    ''' becomes Monday the 3rd. Setting dtpDate.Value raises ValueChanged and calls this again, and
    ''' that call finds a Monday and stops.
    ''' </summary>
    Private Sub MoveDate()
        'Move to monday
        If dtpDate.Value.DayOfWeek <> DayOfWeek.Monday Then
            Dim CurrentDate As Date = dtpDate.Value
            Do While CurrentDate.DayOfWeek <> DayOfWeek.Monday
                CurrentDate = CurrentDate.AddDays(-1)
            Loop
            dtpDate.Value = CurrentDate
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        PrepareExport(ExportMethod.SaveOnly)
    End Sub

    ''' <summary>
    ''' Checking ALL clears the current selection, because PrepareExport will then select each
    ''' customer in turn.
    ''' </summary>
    Private Sub chALL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chALL.CheckedChanged
        If chALL.Checked = True Then
            cboCustomers.SelectedItem = Nothing
        End If
    End Sub
End Class
End Namespace
