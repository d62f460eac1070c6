' Builds a printable bill report for one stored transaction, identified by the store code, date,
' series and number set through the properties before CreatePrint is called. CreatePrint opens a
' connection and fetches the bill header and detail XML and the store details. When the header
' names a customer, it also fetches that customer's XML through GETCustomerXML. It then fills the
' RBill4Sce report's labels, binds the report's line table to the detail rows, and builds the tax
' breakup and payment summaries. GETCustomerXML runs on the connection held in the Con field, so
' it works only while CreatePrint has that connection open. A progress marker is updated at each
' stage and appended to any rethrown exception message, and the connection is closed in the
' Finally block whether the build succeeds or fails.
Imports System.Web
Imports System.Text
Imports System.Data.Common
Imports Fennoren
Imports Fennoren.Web
Imports Fennoren.Web.Help
Imports Fennoren.Web.Util4BillPrint
Imports Fennoren.Shopaid
Imports Fennoren.Shopaid.Data4Sql
Imports Fennoren.Shopaid.Interfaces
Imports Fennoren.Security.Cryptography

''' <summary>
''' Implements IBillPrint. A caller sets the transaction keys and Type through the properties, then
''' calls CreatePrint, which returns the filled report typed as Object.
''' </summary>
Public Class DortaTia
    Implements IBillPrint
#Region "Properties"
    ''' <summary>
    ''' CreatePrint and GETCustomerXML read this backing field directly. It keys the SQL lookups,
    ''' the store options and the terms file name, and it selects the store details unless a test
    ''' print overrides it.
    ''' </summary>
    Private Print_StoreCode As Integer
    Public Property StoreCode() As Integer Implements IBillPrint.StoreCode
        Get
            Return Print_StoreCode
        End Get
        Set(ByVal value As Integer)
            Print_StoreCode = value
        End Set
    End Property

    Private Print_TerminalNumber As Integer
    Public Property TerminalNumber() As Integer Implements IBillPrint.TerminalNumber
        Get
            Return Print_TerminalNumber
        End Get
        Set(ByVal value As Integer)
            Print_TerminalNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Passed as the BDate key to the header, detail and payment procedures, and also written into
    ''' the credit query as an invariant-culture dd-MMM-yyyy literal.
    ''' </summary>
    Private Print_TransactionDate As Date
    Public Property TransactionDate() As Date Implements IBillPrint.TransactionDate
        Get
            Return Print_TransactionDate
        End Get
        Set(ByVal value As Date)
            Print_TransactionDate = value
        End Set
    End Property

    Private Print_TransactionNumber As Integer
    Public Property TransactionNumber() As Integer Implements IBillPrint.TransactionNumber
        Get
            Return Print_TransactionNumber
        End Get
        Set(ByVal value As Integer)
            Print_TransactionNumber = value
        End Set
    End Property

    ''' <summary>
    ''' The series may be Nothing; the credit query substitutes an empty string before binding it as
    ''' a parameter.
    ''' </summary>
    Private Print_TransactionSeries As String
    Public Property TransactionSeries() As String Implements IBillPrint.TransactionSeries
        Get
            Return Print_TransactionSeries
        End Get
        Set(ByVal value As String)
            Print_TransactionSeries = value
        End Set
    End Property

    ''' <summary>
    ''' Besides choosing the DUPLICATE or ORIGINAL stamp, a value starting with "Tes" is parsed by
    ''' CreatePrint as a test-print request and then overwritten with "TestPrint", so after the call
    ''' the property no longer holds the caller's value.
    ''' </summary>
    Private Print_Type As String
    Public Property Type() As String Implements IBillPrint.Type
        Get
            Return Print_Type
        End Get
        Set(ByVal value As String)
            Print_Type = value
        End Set
    End Property

    Private Print_FilePath As String
    Public Property FilePath() As String Implements IBillPrint.FilePath
        Get
            Return Print_FilePath
        End Get
        Set(ByVal value As String)
            Print_FilePath = value
        End Set
    End Property

    Private Print_Mode As String
    Public Property Mode() As String Implements IBillPrint.Mode
        Get
            Return Print_Mode
        End Get
        Set(ByVal value As String)
            Print_Mode = value
        End Set
    End Property

    Private Print_ImagePath As String
#End Region

#Region "Declarations"
    ''' <summary>
    ''' These are instance fields rather than locals because GETCustomerXML issues its command on
    ''' the same connection. Each CreatePrint call replaces them, and its Finally block closes or
    ''' disposes whichever objects they hold last.
    ''' </summary>
    Dim Con As DbConnection
    Dim Cmd As DbCommand
    Dim rdr As DbDataReader
    Dim ParamTable As Hashtable
#End Region

    ''' <summary>
    ''' Every failure leaves this method as an ApplicationException whose message ends with the
    ''' invokedcommand marker reached before the failure.
    ''' </summary>
    Public Function CreatePrint() As Object Implements IBillPrint.CreatePrint
        Dim da As DbDataAdapter = Nothing
        Dim xmlDocBSM4Print As System.Xml.XmlDocument = Nothing
        Dim DataRows() As DataRow = Nothing
        Dim customerCode As String
        Dim invoiceNumber As String
        Dim sbAddlDisc As New StringBuilder
        Dim pInformation As CPaymentInformation = Nothing
        Dim Customer As Customer = Nothing
        Dim dr As System.Data.DataRow
        Dim bhNode As System.Xml.XmlNode
        Dim dsMain As DataSet
        Dim custNode As System.Xml.XmlNode
        Dim xmlDocCust As System.Xml.XmlDocument
        Dim Custstr As String
        Dim xmlDocDetail As System.Xml.XmlDocument
        Dim xmlDocStore As System.Xml.XmlDocument
        Dim Storestr As String
        Dim heading As String = ""
        Dim ht As Hashtable
        Dim precision4Trans As String
        Dim precision4Report As String
        Dim storeNode As System.Xml.XmlNode
        Dim storename As String = ""
        Dim sContact As New StringBuilder
        Dim BillReport As RBill4Sce
        Dim tcount As Integer
        Dim sr As System.IO.StringReader

        'to calculate the total amt from dt
        Dim detailTotalAmount As Double = 0.0
        Dim detailSavingsAmount As Double = 0.0
        Dim detailMrpAmount As Double = 0.0


        ' Progress marker, overwritten before each stage and appended to the rethrown message by
        ' the catch blocks. For example, "Server Error    4" means the IO failure happened after
        ' the store XML was loaded but before the customer XML was parsed.
        Dim invokedcommand As String = Nothing


        Try
            ht = New Hashtable

            invokedcommand = "1"

            ' Open is skipped when the connection is already open, because opening an open
            ' DbConnection throws.
            Con = Helper.GetConnection
            If Not (Con.State = ConnectionState.Open) Then
                Con.Open()
            End If

            Trace.Write("Connection Open")


            ' These four keys are the parameters the header and detail helpers receive; the
            ' payment procedure later gets the same four names again.
            ht.Add("BDate", Print_TransactionDate)
            ht.Add("BSeries", Print_TransactionSeries)
            ht.Add("BNumber", Print_TransactionNumber)
            ht.Add("SCode", Print_StoreCode)

            ' Series and number are concatenated with no separator, so series "A" and number 123
            ' print as invoice "A123".
            invoiceNumber = Print_TransactionSeries & Print_TransactionNumber


            ' Each helper returns a string that is either XML rooted in BillInfo or an error text.
            ' The checks below tell them apart by looking for the <BillInfo> tag, and in the error
            ' case they throw the returned text with the procedure name appended.
            Dim BX1Header As String = BillPrintHelper.GetBillCopyHeader4Print(Con, ht, 2)
            Dim BX1Detail As String = BillPrintHelper.GetBillCopyDetail4Print(Con, ht, 2)

            invokedcommand = "2"

            If BX1Header.Contains("<BillInfo>") Then
                xmlDocBSM4Print = New System.Xml.XmlDocument
                xmlDocBSM4Print.LoadXml(BX1Header)
            Else
                Throw New System.ApplicationException(BX1Header & " - ssp_BillCopyHeader4Print")
            End If
            Trace.Write("Header")


            If BX1Detail.Contains("<BillInfo>") Then
                xmlDocDetail = New System.Xml.XmlDocument
                xmlDocDetail.LoadXml(BX1Detail)
            Else
                Throw New System.ApplicationException(BX1Detail & " - ssp_BillCopyDetail4Print")
            End If
            Trace.Write("Detail")
            invokedcommand = "3"


            Dim TestPrint As String = ""
            Dim TestPrintStore As Integer
            ' A Type such as "TestPrint|12" sets TestPrint to "TestPrint" and TestPrintStore to
            ' 12, so the store details and terms file come from store 12 and the heading becomes
            ' "Test Print". A first part other than exactly "TestPrint" leaves the test branches
            ' off. Substring(0, 3) throws for values shorter than three characters, which surfaces
            ' as an ApplicationException tagged "3".
            If Not Print_Type = "" Then
                If Print_Type.Substring(0, 3) = "Tes" Then
                    TestPrint = Print_Type.Split("|")(0)
                    TestPrintStore = Print_Type.Split("|")(1)
                    Print_Type = "TestPrint"
                End If
            End If


            ' Store details come from TestPrintStore for a test print and from StoreCode
            ' otherwise. The procedure's result is accepted only if it contains <StoreDetails>.
            If TestPrint = "TestPrint" Then
                Storestr = BillPrintHelper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", TestPrintStore)
                If Storestr.Contains("<StoreDetails>") Then
                    xmlDocStore = New System.Xml.XmlDocument
                    xmlDocStore.LoadXml(Storestr)
                Else
                    Throw New System.ApplicationException(Storestr & " - ssp_GetStoreDetails4PrintOut")
                End If
            Else
                If Not StoreCode = 0 Then
                    Storestr = BillPrintHelper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", StoreCode)
                    If Storestr.Contains("<StoreDetails>") Then
                        xmlDocStore = New System.Xml.XmlDocument
                        xmlDocStore.LoadXml(Storestr)
                    Else
                        Throw New System.ApplicationException(Storestr & " - ssp_GetStoreDetails4PrintOut")
                    End If
                End If
            End If
            invokedcommand = "4"

            ' Both queries take the first matching Store and BillHeader elements. Every later
            ' Attributes(name).Value read assumes the procedures emit that attribute, even when
            ' its value is empty.
            storeNode = xmlDocStore.DocumentElement.SelectSingleNode("//StoreDetails/Store")
            bhNode = xmlDocBSM4Print.DocumentElement.SelectSingleNode("//BillInfo/BillHeader")

            Trace.Write("BillHeaderNode")


            ' A customer code that is empty or "0" counts as no customer, and the placeholder XML
            ' below is loaded instead of calling GETCustomerXML.
            customerCode = bhNode.Attributes("CustomerCode").Value
            If Not customerCode = "" And customerCode IsNot Nothing And (Not customerCode = String.Empty) And Not customerCode = "0" Then
                Custstr = GETCustomerXML(customerCode)
                If Custstr.Contains("<CustomerInfo>") Then
                    xmlDocCust = New System.Xml.XmlDocument
                    xmlDocCust.LoadXml(Custstr)
                Else
                    Throw New System.ApplicationException(Custstr & " - ssp_GetCustomerDetails4Quavilor")
                End If
            Else
                ' The placeholder has the same element path and attribute names as the customer
                ' procedure's output, but with empty values, so custNode still resolves to a
                ' CustomerDetails node when there is no customer.
                Custstr = "<CustomerInfo><CustomerDetails CustomerNameCode='' CustomerCode='' CustomerName='' GenderName='' CustomerGroupName='' AlternateCode='' CAAddress1='' CAAddress2='' CAAddress3='' CAPinCode='' CAAreaName='' CACityName='' CAStateName='' CountryName='' CALandLine='' CAMobile='' CAFax='' CAEmail='' CARemarks='' DLNumber='' DLNumber2='' CSTNumber='' TINNumber='' BankName='' TransportName='' DocByName='' AgentName='' BAAddress1='' BAAddress2='' BAAddress3='' BAPinCode='' BACity='' BAMobile='' DAAddressOption='' DAAddress1='' DAAddress2='' DAAddress3='' DACity='' DAPinCode='' DALandLine='' DAMobile='' CreditDays='' PaymentTerms='' ClosingBalance='' CACity='' BACityName='' DACityName='' CustomerTinNo=''/></CustomerInfo>"
                xmlDocCust = New System.Xml.XmlDocument
                xmlDocCust.LoadXml(Custstr)
            End If
            invokedcommand = "5"
            custNode = xmlDocCust.DocumentElement.SelectSingleNode("//CustomerInfo/CustomerDetails")

            ' The detail XML is read a second time, into a DataSet. Later code expects ReadXml to
            ' yield a table named "Product" with one row per line item and the columns used by the
            ' bindings and the total.
            sr = New System.IO.StringReader(BX1Detail)

            dsMain = New DataSet("Product")
            dsMain.ReadXml(sr)

            Trace.Write("StringReader")

            invokedcommand = "6"
            ' The brand name is preferred for the title and for the "For ..." signature; StoreName
            ' is used when the brand name is empty.
            If Not storeNode.Attributes("StoreBrandName").Value = "" Then
                storename = storeNode.Attributes("StoreBrandName").Value
            Else
                storename = storeNode.Attributes("StoreName").Value
            End If

            BillReport = New RBill4Sce
            BillReport.cellStrBrName.Text = storename
            invokedcommand = "7"

            ' This heading is only a default. The TransId checks below replace it for TransId 1,
            ' 2, 55 and 56, so it shows only for other transaction types, and that holds for a
            ' test print too.
            If TestPrint = "TestPrint" Then
                heading = "Test Print"
            Else
                heading = Helper.GetOptionValue4ParamKey("BillHeaderMessage1", StoreCode, Con, Nothing)
            End If
            BillReport.lblBranch.Text = storeNode.Attributes("StoreName").Value
            BillReport.CellStoreBrand.Text = storeNode.Attributes("StoreBrandName1").Value

            ' sContact collects the store address block as comma-terminated parts. With Address1
            ' "X", Address2 empty, Address3 "Y", CityName "C" and Pincode "P", it produces "X,Y,C
            ' - P." followed by a line break.
            If Not storeNode.Attributes("Address1").Value = "" Then
                sContact.Append(storeNode.Attributes("Address1").Value & ",")
            End If


            If Not storeNode.Attributes("Address2").Value = "" Then
                sContact.Append(storeNode.Attributes("Address2").Value & ",")

            End If

            If Not storeNode.Attributes("Address3").Value = "" Then
                sContact.Append(storeNode.Attributes("Address3").Value & ",")

            End If

            ' When either the city or the pincode is empty, only the city is written, so an empty
            ' city yields a bare "." on that line.
            If (Not storeNode.Attributes("CityName").Value = "") And (Not storeNode.Attributes("Pincode").Value = "") Then
                sContact.Append(storeNode.Attributes("CityName").Value & " - " & storeNode.Attributes("Pincode").Value & "." & vbCrLf)
            Else
                sContact.Append(storeNode.Attributes("CityName").Value & "." & vbCrLf)
            End If

            ' On the contact line, both numbers are joined with " , " when both exist. Otherwise
            ' whichever one exists is written with a trailing space, or nothing is written if
            ' neither exists. The line break that follows is appended in every case.
            If (Not storeNode.Attributes("Mobile").Value = "") And (Not storeNode.Attributes("LandLine").Value = "") Then
                sContact.Append("Mobile : " & storeNode.Attributes("Mobile").Value & " , Telephone No : " & storeNode.Attributes("LandLine").Value)

            Else
                If Not storeNode.Attributes("Mobile").Value = "" Then
                    sContact.Append("Mobile : " & storeNode.Attributes("Mobile").Value & " ")
                Else
                    If Not storeNode.Attributes("LandLine").Value = "" Then
                        sContact.Append("Telephone No : " & storeNode.Attributes("LandLine").Value & " ")
                    End If
                End If
            End If
            sContact.Append(vbCrLf)


            ' Fax and email follow the same pattern without a trailing line break, which completes
            ' the text later placed in lblStoreAdd.
            If (Not storeNode.Attributes("Fax").Value = "") And (Not storeNode.Attributes("Email").Value = "") Then
                sContact.Append("Fax : " & storeNode.Attributes("Fax").Value & " , Email : " & storeNode.Attributes("Email").Value)

            Else
                If Not storeNode.Attributes("Fax").Value = "" Then
                    sContact.Append("Fax : " & storeNode.Attributes("Fax").Value & " ")
                Else
                    If Not storeNode.Attributes("Email").Value = "" Then
                        sContact.Append("Email :  " & storeNode.Attributes("Email").Value & " ")

                    End If
                End If
            End If
            invokedcommand = "8"

            If Not storeNode.Attributes("DLNumber").Value = "" Then
                BillReport.lblDLNo.Text = storeNode.Attributes("DLNumber").Value
            End If
            BillReport.lblStoreAdd.Text = sContact.ToString
            ' The GSTIN and place-of-supply labels keep their designed text when the header
            ' attribute is empty. Place of supply prints as PODStateName, then " & ", then
            ' PODState.
            If Not (bhNode.Attributes("StoreGSTIN").Value = "") Then
                BillReport.lblStoreGST.Text = bhNode.Attributes("StoreGSTIN").Value
            End If
            If Not (bhNode.Attributes("PODStateName").Value = "") Then
                BillReport.lblPOS.Text = bhNode.Attributes("PODStateName").Value & " & " & bhNode.Attributes("PODState").Value
            End If

            ' TransactionValidity "1" marks a cancelled bill. The watermark text comes from the
            ' store's WaterMarkText option and is drawn horizontally at transparency 70, behind
            ' the content.
            If bhNode.Attributes("TransactionValidity").Value = "1" Then
                BillReport.Watermark.TextDirection = DevExpress.XtraPrinting.Drawing.DirectionMode.Horizontal
                BillReport.Watermark.Text = Helper.GetOptionValue4ParamKey("WaterMarkText", Print_StoreCode, Con, Nothing)
                BillReport.Watermark.TextTransparency = 70
                ' TransId 1 and 55 are retail invoices and 2 and 56 are sales returns. A cancelled
                ' bill with any other TransId keeps the heading chosen earlier.
                If (bhNode.Attributes("TransId").Value = "1") Then
                    heading = " Retail Invoice CANCELLED"
                ElseIf (bhNode.Attributes("TransId").Value = "2") Then
                    heading = "Sales Return CANCELLED"
                ElseIf (bhNode.Attributes("TransId").Value = "55") Then
                    heading = "Retail Invoice CANCELLED"
                ElseIf (bhNode.Attributes("TransId").Value = "56") Then
                    heading = "Sales Return CANCELLED"
                End If
                BillReport.Watermark.ShowBehind = True
            Else
                ' Uncancelled bills use the same TransId mapping without the CANCELLED suffix; any
                ' other TransId keeps the Test Print or BillHeaderMessage1 heading.
                If (bhNode.Attributes("TransId").Value = "1") Then
                    heading = "Retail Invoice"
                ElseIf (bhNode.Attributes("TransId").Value = "2") Then
                    heading = "Sales Return"
                ElseIf (bhNode.Attributes("TransId").Value = "55") Then
                    heading = "Retail Invoice"
                ElseIf (bhNode.Attributes("TransId").Value = "56") Then
                    heading = "Sales Return"
                End If
            End If

            BillReport.lblHeading.Text = heading

            invokedcommand = "9"
            ' Registered customers get their name and address from the customer XML. Otherwise the
            ' walk-in fields stored on the bill header (CustomerName, CAddress1 to CAddress3,
            ' CPhone) are printed. Doctor, patient and GSTIN come from the header in both
            ' branches.
            If (Not customerCode = String.Empty) And (Not customerCode = "0") Then
                BillReport.lblCustomerName.Text = custNode.Attributes("CustomerName").Value
                BillReport.lblAddress1.Text = Trim(custNode.Attributes("CAAddress1").Value)
                BillReport.lblCustomerAdd2.Text = Trim(custNode.Attributes("CAAddress2").Value)
                BillReport.lblCusAdd3.Text = Trim(custNode.Attributes("CAAddress3").Value)

                ' City and pincode are joined when both are present and neither is "0", cut to 46
                ' characters. Otherwise whichever one is present prints alone, cut to 15
                ' characters. The label stays as designed when both are missing or "0".
                If Not (custNode.Attributes("CACityName").Value = "" Or custNode.Attributes("CACityName").Value = "0") And (Not custNode.Attributes("CAPinCode").Value = "") And Not (custNode.Attributes("CAPinCode").Value = "0") Then
                    BillReport.lblCAddCitPin.Text = Left(custNode.Attributes("CACityName").Value & " - " & custNode.Attributes("CAPinCode").Value, 46)
                Else
                    If Not (custNode.Attributes("CACityName").Value = "" Or custNode.Attributes("CACityName").Value = "0") Then
                        BillReport.lblCAddCitPin.Text = Left(custNode.Attributes("CACityName").Value, 15)
                    Else
                        If Not (custNode.Attributes("CAPinCode").Value = "" Or custNode.Attributes("CAPinCode").Value = "0") Then
                            BillReport.lblCAddCitPin.Text = Left(custNode.Attributes("CAPinCode").Value, 15)
                        End If
                    End If
                End If

                ' With both landline and mobile present, the label shows landline, a slash, then
                ' mobile; mobile alone or landline alone prints on its own. Only the mobile number
                ' goes through Cryptography.DecryptData, and only when the store's
                ' EncryptMobile&Email option equals 1.
                If (Not (custNode.Attributes("CALandLine").Value = "" Or custNode.Attributes("CALandLine").Value = "0")) And (Not custNode.Attributes("CAMobile").Value = "") And Not (custNode.Attributes("CAMobile").Value = "0") Then

                    If Helper.GetOptionValue4ParamKey("EncryptMobile&Email", Print_StoreCode, Con, Nothing) = 1 Then
                        BillReport.lblMblNum.Text = custNode.Attributes("CALandLine").Value & "/" & Cryptography.DecryptData(custNode.Attributes("CAMobile").Value)
                    Else
                        BillReport.lblMblNum.Text = custNode.Attributes("CALandLine").Value & "/" & custNode.Attributes("CAMobile").Value
                    End If

                Else
                    If Not (custNode.Attributes("CAMobile").Value = "" Or custNode.Attributes("CAMobile").Value = "0") Then


                        If Helper.GetOptionValue4ParamKey("EncryptMobile&Email", Print_StoreCode, Con, Nothing) = 1 Then
                            Customer = New Customer("CustomerCode=" & customerCode, Con)
                            BillReport.lblMblNum.Text = Cryptography.DecryptData(custNode.Attributes("CAMobile").Value)
                        Else
                            BillReport.lblMblNum.Text = custNode.Attributes("CAMobile").Value
                        End If
                    Else
                        If Not (custNode.Attributes("CALandLine").Value = "" Or custNode.Attributes("CALandLine").Value = "0") Then
                            BillReport.lblMblNum.Text = custNode.Attributes("CALandLine").Value

                        End If
                    End If
                End If

                invokedcommand = "9.2"
                If Not (bhNode.Attributes("DoctorName").Value = "") Then
                    BillReport.cellDoctorName.Text = Trim(bhNode.Attributes("DoctorName").Value)
                End If
                If Not (bhNode.Attributes("PatientName").Value = "") Then
                    BillReport.cellPatientName.Text = Trim(bhNode.Attributes("PatientName").Value)
                End If
                If Not (bhNode.Attributes("GSTNumber").Value = "") Then
                    BillReport.cellGST.Text = "GSTIN "
                    BillReport.cellCusGSTNumber.Text = ": " & bhNode.Attributes("GSTNumber").Value
                End If
            Else

                BillReport.lblCustomerName.Text = bhNode.Attributes("CustomerName").Value
                BillReport.lblAddress1.Text = Trim(bhNode.Attributes("CAddress1").Value)
                BillReport.lblCustomerAdd2.Text = Trim(bhNode.Attributes("CAddress2").Value)
                BillReport.lblCusAdd3.Text = Trim(bhNode.Attributes("CAddress3").Value)

                If Not (bhNode.Attributes("CPhone").Value = "" Or bhNode.Attributes("CPhone").Value = "0") Then
                    BillReport.lblMblNum.Text = bhNode.Attributes("CPhone").Value
                End If
                invokedcommand = "9.2"
                If Not (bhNode.Attributes("DoctorName").Value = "") Then
                    BillReport.cellDoctorName.Text = Trim(bhNode.Attributes("DoctorName").Value)
                End If
                If Not (bhNode.Attributes("PatientName").Value = "") Then
                    BillReport.cellPatientName.Text = Trim(bhNode.Attributes("PatientName").Value)
                End If
                If Not (bhNode.Attributes("GSTNumber").Value = "") Then
                    BillReport.cellGST.Text = "GSTIN "
                    BillReport.cellCusGSTNumber.Text = ": " & bhNode.Attributes("GSTNumber").Value
                End If
            End If

            Trace.Write("")

            invokedcommand = "10"
            BillReport.lblInvoiceNo.Text = invoiceNumber

            invokedcommand = "10.A"

            invokedcommand = "10.C"
            ' CDate parses BillDate1 using the current culture, and the label shows two-digit day,
            ' month and year separated by hyphens.
            BillReport.lblDate.Text = CDate(bhNode.Attributes("BillDate1").Value).ToString("dd-MM-yy")

            invokedcommand = "10.D"
            ' Helper supplies two format strings: precision4Report formats the report amounts and
            ' bound money columns, and precision4Trans formats the tax breakup figures.
            precision4Trans = Helper.GetPrecision4Trans
            invokedcommand = "10.E"
            precision4Report = Helper.GetPrecision4Reports

            invokedcommand = "11"
            BillReport.cellROD.Text = Format(bhNode.Attributes("ROD").Value, precision4Report)
            BillReport.cellTotal.Text = Format(bhNode.Attributes("BillAmount").Value, precision4Report)
            ' Val reads the leading numeric part of BillAmount and gives 0 when there is none, so
            ' a non-numeric amount passes 0 to AmountInWords instead of throwing.
            BillReport.lblAmtInWords.Text = Helper.AmountInWords(Val(bhNode.Attributes("BillAmount").Value))

            invokedcommand = "12"


            ' sContact is cleared and reused for the "For <store>" signature, and it is cleared
            ' again later before the payment text is collected.
            sContact.Remove(0, sContact.Length)

            sContact.Append("For " & storename)
            BillReport.lblforStore.Text = sContact.ToString

            invokedcommand = "13"
            tcount = dsMain.Tables("Product").Rows.Count
            ' Type "BillCopy" stamps DUPLICATE. Any other value stamps ORIGINAL, including the
            ' "TestPrint" value assigned above.
            If Type = "BillCopy" Then
                BillReport.cellBillCopy.Visible = True
                BillReport.cellBillCopy.Text = "DUPLICATE"
            Else
                BillReport.cellBillCopy.Visible = True
                BillReport.cellBillCopy.Text = "ORIGINAL"
            End If

            ' Pads the line table with empty rows so the bound table has at least five rows. Two
            ' items add three blank rows; five or more items add none.
            If tcount < 5 Then
                Dim k As Integer = 5 - tcount

                For i As Integer = 1 To k
                    dr = dsMain.Tables("Product").NewRow
                    dsMain.Tables("Product").Rows.Add(dr)
                Next
            End If
            ' AcceptChanges marks the padding rows as unchanged, so they sit in the data source as
            ' ordinary rows.
            dsMain.Tables("Product").AcceptChanges()
            dsMain.AcceptChanges()

            invokedcommand = "14"
            ' Each cell is bound to a Product column by name. The money columns take
            ' precision4Report as their format string, and the other columns show the raw value.
            BillReport.DataSource = dsMain
            BillReport.DataMember = "Product"
            BillReport.cellSNo.DataBindings.Add("Text", dsMain, "Product.SNo")
            BillReport.cellProductName.DataBindings.Add("Text", dsMain, "Product.ProductName")
            BillReport.cellHSNCode.DataBindings.Add("Text", dsMain, "Product.HSNCode")
            BillReport.cellBatch.DataBindings.Add("Text", dsMain, "Product.BatchDescription")
            BillReport.cellExpiry.DataBindings.Add("Text", dsMain, "Product.ExpDate1")
            BillReport.cellQty.DataBindings.Add("Text", dsMain, "Product.Quantity")

            BillReport.cellUnitMRP.DataBindings.Add("Text", dsMain, "Product.MRP", precision4Report)
            BillReport.cellMRP.DataBindings.Add("Text", dsMain, "Product.MRPNew", precision4Report)
            BillReport.cellTaxDesc.DataBindings.Add("Text", dsMain, "Product.TaxDescription")
            BillReport.cellTax.DataBindings.Add("Text", dsMain, "Product.TaxAmount", precision4Report)
            BillReport.cellPDisc.DataBindings.Add("Text", dsMain, "Product.PDiscountAmt")
            BillReport.cellAmt.DataBindings.Add("Text", dsMain, "Product.TransactionAmount", precision4Report)
            invokedcommand = "997"

            detailTotalAmount = 0.0
            detailSavingsAmount = 0.0
            detailMrpAmount = 0.0
            ' Sums TransactionAmount over all rows. Padding rows hold DBNull and count as 0, so
            ' items of 100.5 and 49.5 give 150, printed with the FIXED named format.
            For Each drow As System.Data.DataRow In dsMain.Tables("Product").Rows
                detailTotalAmount += IIf(IsDBNull(drow("TransactionAmount")), 0, drow("TransactionAmount"))
            Next
            invokedcommand = "998"

            BillReport.cellTotalAmt.Text = Format(detailTotalAmount, "FIXED")
            ' This second total shows the header's BillAmount rather than a sum over the detail
            ' rows.
            BillReport.cellmrptotal.Text = Format(bhNode.Attributes("BillAmount").Value, "FIXED")

            Dim TaxType As Integer
            Dim CGSTAmt, SGSTAmt, IGSTAmt, UTGSTAmt As Double
            Dim strTax As String = ""


            ' TaxType selects which header tax attributes are read: 0 reads none, 1 reads SGST and
            ' CGST, 2 reads IGST, and 3 reads UTGST and CGST. Any other value leaves all four
            ' amounts at 0, which prints NO TAX. The string-to-Integer assignment throws for a
            ' non-numeric attribute.
            TaxType = bhNode.Attributes("TaxType").Value
            If TaxType = 0 Then        'Igst not applicable TaxType By default 0 (for Following Outlets)
                SGSTAmt = 0
                CGSTAmt = 0
            ElseIf TaxType = 1 Then  'SGST CGST
                SGSTAmt = SGSTAmt + CType(bhNode.Attributes("SGST").Value, Double)
                CGSTAmt = CGSTAmt + CType(bhNode.Attributes("CGST").Value, Double)

            ElseIf TaxType = 2 Then  'IGST
                IGSTAmt = IGSTAmt + CType(bhNode.Attributes("IGST").Value, Double)

            ElseIf TaxType = 3 Then   'UTGST
                UTGSTAmt = UTGSTAmt + CType(bhNode.Attributes("UTGST").Value, Double)
                CGSTAmt = CGSTAmt + CType(bhNode.Attributes("CGST").Value, Double)
            End If

            ' Non-zero amounts are joined with ", " in the fixed order SGST, CGST, IGST, UTGST.
            ' For example, TaxType 1 with SGST 9 and CGST 9 gives "SGST = x, CGST = y", where x
            ' and y are 9 formatted with precision4Trans.
            If Not SGSTAmt = 0 Then
                strTax = "SGST = " & Format(SGSTAmt, precision4Trans)
            End If
            If Not CGSTAmt = 0 Then
                strTax = IIf(strTax = "", "CGST = " & Format(CGSTAmt, precision4Trans), strTax & ", CGST = " & Format(CGSTAmt, precision4Trans))
            End If
            If Not IGSTAmt = 0 Then
                strTax = IIf(strTax = "", "IGST = " & Format(IGSTAmt, precision4Trans), strTax & ", IGST = " & Format(IGSTAmt, precision4Trans))
            End If
            If Not UTGSTAmt = 0 Then
                strTax = IIf(strTax = "", "UTGST = " & Format(UTGSTAmt, precision4Trans), strTax & ", UTGST = " & Format(UTGSTAmt, precision4Trans))
            End If


            If Not strTax = "" Then

                BillReport.lblBreakUp.Text = "TAX BREAKUP : " & strTax
            Else
                BillReport.lblBreakUp.Text = "TAX BREAKUP : " & "NO TAX"
            End If


            If sContact.Length > 0 Then
                sContact.Remove(0, sContact.Length)
            End If


            ' Payment rows for the same four keys are added to dsMain as table BillPayments. The
            ' loop further down reads IsDiscount, PaymentMode, ModeReference, ModeType and Amount
            ' from that table.
            Cmd = Helper.GetCommand
            Cmd.Connection = Con
            Cmd.CommandType = CommandType.StoredProcedure
            Cmd.CommandText = "ssp_BillCopyPaymentDetails"
            Cmd.Parameters.Add(Factory.CreateParameter(Con, "BDate", Print_TransactionDate))
            Cmd.Parameters.Add(Factory.CreateParameter(Con, "BSeries", Print_TransactionSeries))
            Cmd.Parameters.Add(Factory.CreateParameter(Con, "BNumber", Print_TransactionNumber))
            Cmd.Parameters.Add(Factory.CreateParameter(Con, "SCode", Print_StoreCode))
            da = Helper.GetDataAdapter()
            da.SelectCommand = Cmd
            da.Fill(dsMain, "BillPayments")


            invokedcommand = "290"

            DataRows = Nothing

            Try

                ' Credit details come from CPaymentInformation. The date is written with the
                ' invariant culture so the literal's month abbreviation does not depend on the
                ' server culture. The series is bound as @TransSeries, with Nothing replaced by an
                ' empty string.
                Cmd = Con.CreateCommand
                Cmd.CommandText = "SELECT CPI.Amount,ISNULL(C.CustomerName,'') AS CustomerName ,ISNULL(CPI.Remarks,'') AS Remarks " & _
                                  "FROM dbo.CPaymentInformation CPI " & _
                                  "LEFT JOIN dbo.Customers C ON C.CustomerCode = CPI.CustomerCode " & _
                                  "WHERE CPI.TransDate = '" & Print_TransactionDate.ToString("dd-MMM-yyyy", System.Globalization.CultureInfo.InvariantCulture) & "' AND CPI.TransSeries = @TransSeries AND CPI.TransNumber = " & Print_TransactionNumber & " AND CPI.StoreCode = " & Print_StoreCode
                Dim seriesParam As DbParameter = Cmd.CreateParameter
                seriesParam.ParameterName = "@TransSeries"
                seriesParam.Value = If(Print_TransactionSeries, String.Empty)
                Cmd.Parameters.Add(seriesParam)


                rdr = Cmd.ExecuteReader


                If rdr.HasRows Then
                    ' Each credit row appends "Credit = " and the amount, then " - name" and "(
                    ' remarks )" when present, then two spaces. Amount 250 for customer "A" with
                    ' no remarks gives "Credit = 250 - A  ".
                    While rdr.Read

                        sContact.Append("Credit = " & rdr.GetValue(rdr.GetOrdinal("Amount")))

                        If Not rdr.GetValue(rdr.GetOrdinal("CustomerName")) = "" Then
                            sContact.Append(" - " & rdr.GetValue(rdr.GetOrdinal("CustomerName")))
                        End If

                        If Not rdr.GetValue(rdr.GetOrdinal("Remarks")) = "" Then
                            sContact.Append("( " & rdr.GetValue(rdr.GetOrdinal("Remarks")) & " )")
                        End If
                        sContact.Append("  ")
                    End While

                End If

                Cmd.CommandType = CommandType.Text

                ' Credit rows are removed from BillPayments after the credit text is built, so the
                ' payment loop does not list the credit a second time.
                If dsMain.Tables("BillPayments").Select("PaymentMode = 'Credit' ").Count > 0 Then
                    DataRows = dsMain.Tables("BillPayments").Select("PaymentMode = 'Credit' ")
                    For Each dataRow As DataRow In DataRows
                        dsMain.Tables("BillPayments").Rows.Remove(dataRow)
                    Next dataRow
                    dsMain.Tables("BillPayments").AcceptChanges()
                    dsMain.AcceptChanges()
                End If


            Catch ex As CPaymentInformationNotFoundException
                'Ignore.
            Catch ex As CustomerNotFoundException
                invokedcommand = "21"

                If Not pInformation.Remarks = "" Then
                    sContact.Append("( " & pInformation.Remarks & " )")
                End If
            Finally
                ' Closing the reader here means the connection has no open reader when
                ' Setup.GetClientName uses it next.
                If Not rdr Is Nothing Then
                    rdr.Close()
                End If
            End Try
            invokedcommand = "291"

            invokedcommand = "292"

            ' Terms are loaded from an RTF file named after the store code, inside a folder per
            ' client name mapped from the site root. A test print uses TestPrintStore, and a
            ' missing file leaves lblTerms as designed.
            Dim clntname As String = Data4Sql.Setup.GetClientName(Con)
            If TestPrint = "TestPrint" Then
                If System.IO.File.Exists(HttpContext.Current.Server.MapPath("/shopaid/billpages/bills/Terms/" & clntname & "/" & TestPrintStore & ".rtf")) Then
                    BillReport.lblTerms.LoadFile(HttpContext.Current.Server.MapPath("/shopaid/billpages/bills/Terms/" & clntname & "/" & TestPrintStore & ".rtf"))
                End If
            Else
                If System.IO.File.Exists(HttpContext.Current.Server.MapPath("/shopaid/billpages/bills/Terms/" & clntname & "/" & Print_StoreCode & ".rtf")) Then
                    BillReport.lblTerms.LoadFile(HttpContext.Current.Server.MapPath("/shopaid/billpages/bills/Terms/" & clntname & "/" & Print_StoreCode & ".rtf"))
                End If
            End If


            invokedcommand = "293"
            invokedcommand = "22"
            ' Rows with IsDiscount 0 are tenders appended to sContact after any credit text,
            ' separated by " , ". Coupon and GV rows with IsDiscount 1 go to sbAddlDisc instead.
            ' For example, Cash 100 and a CreditCard row of type X for 50, with no credit, give
            ' "Cash = 100 ,  CreditCard(X)=50".
            For Each dr In dsMain.Tables("BillPayments").Rows
                invokedcommand = "23"
                If dr("IsDiscount") = 0 Then
                    If dr("PaymentMode") = "Coupon" Then
                        If (sContact.Length > 0) Then
                            sContact.Append(" , " & dr("PaymentMode") & "=" & "(" & dr("ModeReference") & "," & "coupon type=" & dr("ModeType") & "Amount=" & (dr("Amount")) & ")")
                        Else
                            sContact.Append(dr("PaymentMode") & "=" & "(" & dr("ModeReference") & "," & "Coupon type=" & dr("ModeType") & "," & "Amount=" & (dr("Amount")) & ")")
                        End If
                    ElseIf dr("PaymentMode") = "GV" Then
                        If (sContact.Length > 0) Then
                            sContact.Append(" , " & dr("PaymentMode") & "=" & "(" & dr("ModeReference") & "," & "Amount=" & (dr("Amount")) & ")")
                        Else
                            sContact.Append(dr("PaymentMode") & "=" & "(" & dr("ModeReference") & "," & "Amount=" & (dr("Amount")) & ")")
                        End If
                    ElseIf dr("PaymentMode") = "CreditCard" Then
                        If (sContact.Length > 0) Then
                            sContact.Append(" ,  " & dr("PaymentMode") & "(" & dr("ModeType") & ")=" & (dr("Amount")))
                        Else
                            sContact.Append(" " & dr("PaymentMode") & "(" & dr("ModeType") & ")=" & (dr("Amount")))
                        End If
                    Else
                        If (sContact.Length > 0) Then
                            invokedcommand = "25"
                            sContact.Append(" , " & dr("PaymentMode") & " = " & (dr("Amount")))
                        Else
                            invokedcommand = "26"
                            sContact.Append(dr("PaymentMode") & " = " & (dr("Amount")))
                        End If
                    End If
                ElseIf dr("IsDiscount") = 1 Then
                    If dr("PaymentMode") = "Coupon" Then

                        sbAddlDisc.Append(dr("PaymentMode") & "=" & "(" & dr("ModeReference") & "," & "Coupon type=" & dr("ModeType") & " Amount=" & (dr("Amount")) & ")")
                    ElseIf dr("PaymentMode") = "GV" Then
                        sbAddlDisc.Append(dr("PaymentMode") & ":" & " " & dr("ModeReference") & "," & " Amount=" & (dr("Amount")) & ")")
                    End If
                End If
            Next dr

            ' The label receives the credit and tender text collected in sContact, after the fixed
            ' "Payment Details" prefix.
            BillReport.lblPDetails.Text = "Payment Details    :" & sContact.ToString
            invokedcommand = "27"
            sContact.Insert(0, "Payment Details : ")
            Dim str As String = sContact.ToString
            sContact = New StringBuilder
            ' Item and quantity totals that include free goods come straight from the header. For
            ' example, three items totalling seven units print "Tot Prod/Qty   :3/7".
            BillReport.celllblto.Text = "Tot Prod/Qty   :" & bhNode.Attributes("TotalItemsWithFree").Value & "/" & bhNode.Attributes("TotalQuantityWithFree").Value


            ' Total Discount shows the header's DiscountAmount text as stored, with no precision
            ' format applied.
            BillReport.cellTotalSavings.Text = "Total Discount :" & bhNode.Attributes("DiscountAmount").Value

            ht = New Hashtable
            ht.Add("BillDate", Print_TransactionDate)
            ht.Add("BillSeries", Print_TransactionSeries)
            ht.Add("StoreCode", Print_StoreCode)
            ht.Add("TerminalNumber", Print_TerminalNumber)
            ht.Add("BillNumber", Print_TransactionNumber)


            If sbAddlDisc.Length > 0 Then
                sbAddlDisc.Insert(0, "Addl Discount Details : ")
            End If

            invokedcommand = "28"

            ' The Finally block still runs before the caller receives the report, so the
            ' connection is already closed by then; the report's data lives in dsMain.
            Return BillReport
        Catch ioex As System.IO.IOException
            ' IO failures are rethrown as "Server Error" followed by the marker.
            Helper.FormatErrorMessage(ioex, ErrorMsgFormat.Text)
            Throw New ApplicationException("Server Error" & "    " & invokedcommand)
        Catch dbe As DbException
            ' Database failures are rethrown as "Internal Server Error" followed by the marker,
            ' without the provider's message.
            Helper.FormatErrorMessage(dbe, ErrorMsgFormat.Text)
            Throw New ApplicationException("Internal Server Error" & "    " & invokedcommand)
        Catch ex As Exception
            ' Any other failure keeps its message. For example, a non-numeric customer code
            ' arrives from GETCustomerXML as "GETCustomerXML - ErrChk - 1" and leaves as
            ' "GETCustomerXML - ErrChk - 1   4".
            Throw New ApplicationException(ex.Message & "   " & invokedcommand)
        Finally
            ' Cleanup runs after success and failure alike; after a full run, Cmd holds the last
            ' command assigned, which is the credit-details query.
            If Not Con Is Nothing Then
                Con.Close()
            End If
            If Not Cmd Is Nothing Then
                Cmd.Dispose()
            End If
            If Not da Is Nothing Then
                da.Dispose()
            End If
            If Not rdr Is Nothing Then
                rdr.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Returns the customer procedure's scalar result as a string, which CreatePrint then checks
    ''' for &lt;CustomerInfo&gt;. It runs on the Con field, so Con must already be open. Sequence
    ''' records the stage (0 building the command, 1 adding parameters, 2 executing), and any
    ''' exception is replaced by one that carries only that stage.
    ''' </summary>
    Public Function GETCustomerXML(ByVal CCode As Object) As String
        Dim Sequence As Short
        Try
            Sequence = 0
            Cmd = Con.CreateCommand
            Cmd.CommandType = CommandType.StoredProcedure
            Cmd.CommandText = "ssp_GetCustomerDetails4Print"
            Sequence = 1
            ' CStr followed by Integer.Parse turns the code into an Integer, so a non-numeric or
            ' out-of-range code throws here at stage 1.
            Cmd.Parameters.Add(Factory.CreateParameter(Con, "CustomerCode", Integer.Parse(CStr(CCode))))
            Cmd.Parameters.Add(Factory.CreateParameter(Con, "StoreCode", Print_StoreCode))

            Sequence = 2
            ' ExecuteScalar returns the first column of the first row the procedure produces,
            ' which CreatePrint expects to be the customer XML.
            Return CStr(Cmd.ExecuteScalar())
        Catch ex As Exception
            Throw New ApplicationException("GETCustomerXML - ErrChk - " & Sequence.ToString)
        End Try
    End Function
End Class
