Imports ZenmeRix
Imports System.Media
Imports System.Globalization

Imports System.IO.Ports
Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Printing
Imports System.Text.RegularExpressions
Imports System.Data.OleDb
Imports System.Security.Cryptography
Imports System.IO
Imports System.Text

Imports System.Data.SqlClient
Imports ExcelDataReader
Imports System.Net
Imports System.Net.Mail
Imports System.Management

''' <summary>
''' Holds the program's shared state and the helpers its forms call. Many public fields are filled
''' once, when the module initializes, from two ini files (AppIni and LocalIni). Others are handed
''' between callers, such as the SumTotal, SumVat and QrDateTime values that a receipt builder
''' leaves for the QR code in ShowReport. Display helpers load shared forms (DialogMsg, CustBros,
''' BrosMulti, SndSerch, FrmRepV), show them, and leave callers to read the form's DialogResult or
''' fields afterwards. Report printers first set FrmRepV.ComTA's query text and then call
''' ShowReport, which fills the company table from that text, applies printer settings from an ini
''' section and shows the viewer. Other helpers build SQL or filter text from dialog input, send SMS
''' and mail, open maps, convert dates and numbers, and write bills through the OleDb connection
''' Conn.
''' </summary>
Module Module2
    Public SqlLoginMode As Boolean = False '============= SQL login Mode 

    ''' <summary>
    ''' Shared by SqlExecute, SqlReaderFill and SqlScalar. Each of them replaces these with a fresh
    ''' connection and command built from SqlConnString, and disposes the connection in its Finally.
    ''' </summary>
    Dim SqlConn As SqlConnection
    Dim SqlCmd As SqlCommand
    ''' <summary>
    ''' Left pointing at the last reader SqlReaderFill opened; that reader's connection is already
    ''' closed when the function returns.
    ''' </summary>
    Public SqlReader As SqlDataReader

    Public SqlConnString As String = ""
    ''' <summary>
    ''' SqlScalar stores its result here as well as returning it.
    ''' </summary>
    Public ScalarResult As String = ""
    ''' <summary>
    ''' A path next to the executable; PlayClick plays it and ignores any error.
    ''' </summary>
    Public ClickSoundPath As String = My.Application.Info.DirectoryPath & "\1Clic.mp3"
    Public ConnectThread As System.Threading.Thread
    Public StateFlag As Boolean = False
    Public StateText As String = ""
    Public FirstRun As Boolean = True
    Public DbConnected As Boolean = False
    ''' <summary>
    ''' Field initializers in a module run once, in textual order. Every field below that reads
    ''' AppIni therefore sees the ini file as it was at that moment, and later writes to the file
    ''' don't update those fields.
    ''' </summary>
    Public AppIni As New IniFile(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\RS1bn1.ini")
    ''' <summary>
    ''' The second settings file, in the local application data folder. SaveKeyDates writes the key
    ''' dates to both files, and GetKeyStartDate and GetKeyEndDate can read either one.
    ''' </summary>
    Public LocalIni As New IniFile(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\ApDeN3er.eki")
    Public LoginMode As Integer '====== login mode from ini File

    Public SmtpServer As Integer '====== Smtp Server From ini File

    Public VerInfo1 As Integer '================= verbes Info
    Public VerInfo2 As Integer '================= verbes Info
    Public VerInfo3 As String '================== verbes Info
    Public VerInfo4 As String '================== verbes Info
    Public VerInfo5 As String '================== verbes Info
    Public RateValue As Double
    Public VatPercent As Double '=================== Vat Percentage
    Public BranchId As Integer = 0
    Public WorkYear As Integer = 0 '==================== Work Year
    Public WorkYearText As String = ""
    Public SelectedCustId As Integer = 0
    Public CalendarType As String '==================== Calander Type
    Public ReceiptType As Integer '=================== Receipt Type 
    Public AccountDetailsType As String '=================== Acount Detailes Type 
    Public DecimalPlaces As Integer '======================= Decimal Round Places
    Public SplashScreenForm As SplashForm
    Public StartScreenForm As New StartForm()
    ''' <summary>
    ''' Color.FromName gives a colour whose ARGB value is 0 when the ini text isn't a known colour
    ''' name.
    ''' </summary>
    Public HeaderColor As Color = Color.FromName(AppIni.GetString("ColorSet", "HeaderColor", "Blue"))      '  header Color
    Public DetailsColor As Color = Color.FromName(AppIni.GetString("ColorSet", "DetailsColor", "Black"))   '  Detailes Color
    Public FooterColor As Color = Color.FromName(AppIni.GetString("ColorSet", "FooterColor", "Purple"))    '  Footer  Color
    ''' <summary>
    ''' Date formats used when dates are written into report queries and bill rows, e.g.
    ''' Now.ToString(DateFmt).
    ''' </summary>
    Public DateFmt As String = AppIni.GetString("AqarSetings", "LngDt", "yyyy/MM/dd")
    Public DateFmt2 As String = AppIni.GetString("AqarSetings", "LngDt2", "dd/MM/yyyy")
    Public DateFmt3 As String = AppIni.GetString("AqarSetings", "LngDt3", "HH:mm")
    Public PerPageCount As Integer = AppIni.GetInteger("AqarSetings", "PerPageCount", 0)

    Public DbPath As String = ""
    Public DbPassword As String = ""
    Public DbExtra As String = ""
    ''' <summary>
    ''' Built once when the module initializes, while DbPath, DbPassword and DbExtra are still
    ''' empty; assigning those fields later doesn't rebuild this text.
    ''' </summary>
    Public ConnString As String = "Provider=Microsoft.ACE.OLEDB.12.0;Mode=Share Deny None;Data Source = " & DbPath & "; Jet OLEDB:Database Password=" & DbPassword & DbExtra


    ''' <summary>
    ''' Refers to the connection object DataModule.Connection held at initialization. The query,
    ''' browse, report and bill helpers here open, fill or close through it.
    ''' </summary>
    Public Conn As OleDbConnection = DataModule.Connection


    Public Conn2Ready As Boolean
    Public Conn2String As String = ""
    ''' <summary>
    ''' Created from Conn2String while that text is still empty; changing Conn2String later does not
    ''' change this connection's ConnectionString.
    ''' </summary>
    Public Conn2 As New OleDbConnection(Conn2String)
    Public MaxRows As Integer = 50
    Public CompanyLogo As String '=================== Company Logo
    Public CompanyNationalNo As String  '================== Company Natinal no
    Public CompanyName As String '=================== Company Name 
    Public CompanyCrNo As String  '================== Company CR no
    Public CompanyNationalNo2 As String  '================== Company Natinal no
    Public CompanyVatNo As String  '================== Company VAT no
    Public CompanyName2 As String  '================== Company Name 
    ''' <summary>
    ''' Reloaded by SaveKeyDates through GetKeyStartDate and GetKeyEndDate.
    ''' </summary>
    Public KeyStartDate As Date   '====== Key Value
    Public KeyEndDate As Date  '====== Key Value

    ''' <summary>
    ''' Written into the receipt header's MlakCount and OlADCount columns by PrintSelectedReceipts.
    ''' </summary>
    Public CountValue As Double = 0
    ''' <summary>
    ''' WorkYear is still 0 when this initializer runs, so the key read is "WorkHours0", not the key
    ''' of a year chosen later.
    ''' </summary>
    Public DailyWorkHours As Integer = AppIni.GetInteger("AqarSetings", "WorkHours" & CStr(WorkYear), 0)    ' ساعات الدوام لكل يوم
    Public LateInGrace As Integer = AppIni.GetInteger("AqarSetings", "LateInMinutes", 30) '    الفترة المسموحة لدخول بدون خصم 
    Public EarlyOutGrace As Integer = AppIni.GetInteger("AqarSetings", "EarlyOutMinutes", 30)  '     الفترة المسموحة لخروج بدون خصم 

    Public MorningShiftStart As String = "" 'بداية دوام الفترة صباحية
    Public MonthFilter As String = "" '====== Month Data  String
    Public SearchFilter As String = "" '====== Month Data  String

    Public SoundFile1 As String = ""
    Public SoundFile2 As String = ""

    Public LateFullDeduction As Integer = 0 ' خصم صافي متأخرات
    Public LatePartialDeduction As Integer = 0 '   خصم جزئي متأخرات

    Public PartialDeductionOn As Boolean '   تفعيل الخصم الجزئي للمتأخرات   True/False

    Public ExtraText1 As String = ""
    Public ExtraText2 As String = ""
    Public ExtraText3 As String = ""

    Public DemoMode As Boolean = False
    Public RadarButtonOn As Boolean = False '  تفعيل الزر الرادور True / False  
    Public CardScreenOn As Boolean = False '  تفعيل شاشة بطاقة الحماية True/False  
    Public SystemActivated As Boolean = False '  تفعيل النظام 
    Public SignalReceiveOn As Boolean = False '  تفعيل استقبال الاشارات وتشغيل ليزر التحكم 

    ''' <summary>
    ''' SendSms branches on this value; any value other than "ComSet" or "SMSSET" makes it return
    ''' its initial text without sending. CheckSmsSettings opens the settings dialog when the
    ''' trimmed value is shorter than two characters.
    ''' </summary>
    Public SmsServerType As String = AppIni.GetString("SmsServr", "ServrTyp", "")  '====== ComSet = Gsm Modem   SMSSET = SmsWeb
    Public SmsName1 As String = AppIni.GetString("SMSSET", "Alrajhi", "")
    Public SmsName2 As String = AppIni.GetString("SMSSET", "alsharq", "")
    ''' <summary>
    ''' Decrypted at initialization with an empty key suffix, the same suffix SendMail uses for the
    ''' mail password; a CryptographicException yields "".
    ''' </summary>
    Public SmsName3 As String = Decrypt(AppIni.GetString("SMSSET", "Sharqnat", ""), "")
    Public SmsName4 As String = AppIni.GetString("SMSSET", "TawasulNam", "")
    Public SmsName5 As String = AppIni.GetString("SMSSET", "MoqablMisr", "")
    Public SmsName6 As String = AppIni.GetString("SMSSET", "GMMtsl", "")

    Public SmsAnyTimeAccount As String = AppIni.GetString("SMSSET", "SmsAnyNam", "YOUR_SMS_ACCOUNT") '====== SMS AnyTime  Account Name
    Public SmsAnyTimeType As Integer = AppIni.GetInteger("SMSSET", "SmsAnyTyp", 0) '====== SMS AnyTime  sms or Short No
    ''' <summary>
    ''' Chooses how SendSms judges the web service's reply: nonzero needs the reply to equal
    ''' SmsSuccessText exactly, while zero only needs the reply to contain it.
    ''' </summary>
    Public SmsCheckResponse As Integer = AppIni.GetInteger("SMSSET", "CheckRes", 0)  '====== Check Response of Sending From webcite 

    Public SmsSuccessText As String = AppIni.GetString("SMSSET", "ResText", "") ' نص موفقية الرد
    ''' <summary>
    ''' Seconds SendSmsWeb waits after navigating. A value of 0 opens the message page in the
    ''' default browser instead, and values up to 0.5 navigate without waiting.
    ''' </summary>
    Public BrowserDelay As Double = AppIni.GetString("BrowserSet", "Htmlzman", 1) '  زمن تأخير عمل الاشارة فتح المتصفح

    ''' <summary>
    ''' SendSms passes this port as it stands to the modem sender for each number.
    ''' </summary>
    Public ComPort As SerialPort
    Public ComName As String = AppIni.GetString("ComSet", "ComNam", "")
    Public ComBaudRate As String = AppIni.GetString("ComSet", "BaudeRate", "9600")

    Public ComDataBits As Integer = AppIni.GetInteger("ComSet", "DataBit", 9600)
    Public ComStopBits As Integer = AppIni.GetInteger("ComSet", "StopBits", 8)
    Public ComParity As Integer = AppIni.GetInteger("ComSet", "Parity", 300)
    Public ComTimeout As Integer = AppIni.GetInteger("ComSet", "Timeout", 300)

    Public ComHandshake As String = AppIni.GetString("ComSet", "Handshake", "None")
    Public QrSellerName As String '=================== Qrcode 
    Public QrVatNo As String '=================== Qr amala 
    ''' <summary>
    ''' Set by PrintSelectedReceipts just before it calls ShowReport, which passes it to the QR code
    ''' builder.
    ''' </summary>
    Public QrDateTime As String '=================== Qrcode Daty
    Public FormStartPos As System.Windows.Forms.FormStartPosition
    Public FormSize As System.Drawing.Size
    Public FormLocation As System.Drawing.Point
    Public FormMethodName As String
    Public RepSql As String
    Public RepSubSql As String
    Public RepTitle As String
    Public RepReady As Boolean
    Public QrRobot As String '================== Qrcode Robot
    ''' <summary>
    ''' SqlReaderFill clears its Items and adds the first column of each row it reads.
    ''' </summary>
    Public ResultList As New ListBox
    Public QrClearSymbols As String = " 20-30"


    ''' <summary>
    ''' FormatPhone puts this prefix in front of the last PhoneLength - 1 characters of each number;
    ''' an empty prefix leaves numbers as they are apart from removed spaces.
    ''' </summary>
    Public PhonePrefix As String = AppIni.GetString("AqarSetings", "GMMCode", "966")
    Public PhoneLength As Integer = AppIni.GetInteger("AqarSetings", "GMMLen", 10)
    ''' <summary>
    ''' Totals that PrintSelectedReceipts and CreateContractBill set. For the vrCuzn0 and wt3
    ''' reports, ShowReport formats them with two decimals for the QR code.
    ''' </summary>
    Public SumTotal As Double ' Sum Total
    Public SumVat As Double ' Sum Vat
    ''' <summary>
    ''' Holds the result text of the last bill or delete step: "Record(s) Updated" after a
    ''' successful RunDml, an error message after a failure, and "" after DeleteRecord succeeds.
    ''' </summary>
    Public LastResult As String
    ''' <summary>
    ''' The document number CreateContractBill works out for the new bill.
    ''' </summary>
    Public NextDocNo As String
    ''' <summary>
    ''' Replaced by a new collection on each LoadAutoComplete call, so a control still holding the
    ''' old collection keeps the old entries.
    ''' </summary>
    Public AutoCompleteList As AutoCompleteStringCollection
    Public FormTitle As String = "" '====== title of the list form a caller opens (DofatTahsel, Mstagreen)
    Public FormQuery As String = "" '====== query that list form fills from
    Public PresetAkod As Boolean '====== the contract form takes property and owner from its caller's fields
    Public ItemID As Integer '====== item whose album opens
    Public TypID As String = "" '====== type of that item
    Public MalkID As Integer '====== owner of that item
    Public CompCode As String = "" '====== OptionSys settings, set when saved there
    Public Ramz As Integer
    Public SandPrice As Double
    Public Currency1 As String = ""
    Public Currency2 As String = ""
    Public SubPrint As Integer
    Public AkodDays As Integer '====== days ahead for contract alarms
    Public DofatDays As Integer '====== days ahead for payment alarms
    Public HijriDates As Boolean
    Public WinBCol As Color = Color.FromName(AppIni.GetString("List", "WinBColor", "HotTrack")) '====== theme: window colour
    Public NavBCol As Color = Color.FromName(AppIni.GetString("List", "NavBColor", "DeepSkyBlue")) '====== theme: menu back colour
    Public NavFCol As Color = Color.FromName(AppIni.GetString("List", "NavFColor", "FloralWhite")) '====== theme: menu and status text colour
    Public EmailMode As String = "" '====== what AppEmil sends
    Public EmailBody As String = "" '====== the text AppEmil opens with
    Public ProjectName As String = "" '====== project whose sales the reports list
    Public ProjectCat As Integer
    Public SqlLogFile As String = "" '====== parts of the install's name at the vendor's server
    Public CintDataBase As String = ""
    Public DataFolder As String = ""
    Public DataFile As String = ""
    ''' <summary>
    ''' Sends one message to a comma-separated list of numbers through the channel SmsServerType
    ''' names. It returns "Sms Send Succefuly " (with its trailing space) on success and a failure
    ''' text otherwise, so callers must compare against that exact text.
    ''' </summary>
    Public Function SendSms(phones As String, message As String) As String
        Dim result As String = "Person code Temper  "
        Dim failCount As Integer = 0
        Dim sentCount As Integer = 0

        Select Case SmsServerType '====== ComSet = Gsm Modem   SMSSET = SmsWeb
            Case "ComSet" '============= Gsm Modem

                ' Each number goes to the modem on its own. Entries of four characters or fewer
                ' after trimming are skipped and counted neither as sent nor as failed.
                Dim numbers As String() = phones.Split(","c)
                For Each number In numbers
                    If (Trim(number).Length > 4) Then

                        If Ry4aJvg2pugX9mqEEe.GsmModem.SendSms(ComPort, FormatPhone(number, False), message) = "Sms Send Succefuly " Then
                            sentCount += 1
                        Else
                            failCount += 1
                        End If

                    End If

                Next


                ' Success needs no failures and at least one number tried. For example,
                ' "0551234567,123" tries one number and reports success if it was sent, while a
                ' list of only short entries tries none and reports failure with counts of 0.
                If (failCount < 1 And failCount + sentCount >= 1) Then
                    result = "Sms Send Succefuly "
                Else
                    result = " Send Sms Faild " & CStr(failCount) & "  After Searching From  " & CStr(failCount + sentCount) & " Mobil Temp "
                End If


                Return result

            Case "SMSSET" '============ SmsWeb

                ' The web service gets the whole list in one call, each number reformatted by
                ' FormatPhone in its many-numbers mode.
                Dim smsWeb As New SmsWeb_N
                result = smsWeb.SendSMS(FormatPhone(phones, True), message)
                If SmsCheckResponse <> 0 And result = SmsSuccessText Then result = "Sms Send Succefuly "
                If SmsCheckResponse = 0 And result.Contains(SmsSuccessText) Then result = "Sms Send Succefuly "

                ' A reply that didn't match is kept inside the failure text, so the caller can
                ' show the service's own answer.
                If result <> "Sms Send Succefuly " Then
                    result = "Sms Send Faild  Because of " & result

                End If

                Return result
            ' For an unknown server type nothing is sent and the initial text comes back.
            Case Else
                Return result
        End Select
    End Function

    ''' <summary>
    ''' Returns "1" once the message has been handed to a browser for a number of at least five
    ''' characters after trimming. It returns "0" for shorter numbers or any exception, and it does
    ''' not read the service's reply.
    ''' </summary>
    Public Function SendSmsWeb(phone As String, message As String) As String

        Try

            Dim result As String = 0
            Dim browser As New WebBrowser()

            If Trim(phone).Length >= 5 Then

                ' With BrowserDelay 0, the message page opens in the system's default browser
                ' through Process.Start.
                If BrowserDelay = 0 Then
                    Process.Start("https://cmp3.mobile.com.sa/SendMsg.aspx?to=" & FormatPhone(phone) & "&lang=1&msg=" & Uri.EscapeDataString(Replace(message, "", vbCrLf, , , vbBinaryCompare)))
                Else

                    ' Otherwise a WebBrowser control created for this call, and not placed on any
                    ' form, navigates to the service page.
                    browser.Navigate("http://www.kuwait-sms.com/SendSMS.aspx?user=SMS_USER&pass=SMS_PASSWORD&from=SENDER&to=" & FormatPhone(phone) & "&msg=" & Uri.EscapeDataString(message) & "")
                    ' Only delays above 0.5 seconds wait; they block the calling thread for that
                    ' many seconds and then send a Left arrow key press to whichever window has
                    ' focus.
                    If BrowserDelay > 0.5 Then
                        System.Threading.Thread.Sleep(1000 * BrowserDelay)
                        System.Windows.Forms.SendKeys.Send("{LEFT}")
                    End If

                End If


                result = 1
            End If


            Return result

        Catch ex As Exception
            Return ("0")
        End Try


    End Function
    ''' <summary>
    ''' Puts ctrl into MainAqar.Panel2, docked to fill it, after removing and disposing the control
    ''' at index 0, so the panel shows one page at a time.
    ''' </summary>
    Public Sub ShowControl(ctrl As UserControl)
        Try

            ' In demo mode the user must confirm the demo notice. OK clears DemoMode so later
            ' calls skip the notice; any other answer leaves the current page in place.
            If DemoMode = True Then

                ShowMessage("This Software Version is Demo to Work Full Version PleaseContact With Us " & vbCrLf, False, True, My.Resources.MsgInfo, Color.Red)
                ' ShowMessage shows DialogMsg modally, so its DialogResult is already set when
                ' read here.
                If DialogMsg.DialogResult = DialogResult.OK Then

                    DemoMode = False

                Else
                    Exit Sub

                End If

            End If
            ctrl.Dock = DockStyle.Fill
            If MainAqar.Panel2.Controls.Count >= 1 Then
                Dim OldCtl As Control = MainAqar.Panel2.Controls(0)
                MainAqar.Panel2.Controls.RemoveAt(0)
                OldCtl.Dispose()
            End If
            MainAqar.Panel2.Controls.Add(ctrl)

        Catch ee As Exception    'operation aborted 
            MsgBox(ee.Message, MsgBoxStyle.Information + vbMsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Sizes the shared DialogMsg from the text and shows it modally; callers read
    ''' DialogMsg.DialogResult afterwards to learn which button was pressed. Only the buttons the
    ''' flags make visible can be chosen besides OK.
    ''' </summary>
    Public Sub ShowMessage(text As String, showCancel As Boolean, showNo As Boolean, image As Bitmap, textColor As Color)

        Try
            Dim maxWidth As Integer = 0
            Dim lineCount As Integer = 0
            For Each line In text.Split(vbCrLf)
                If maxWidth < line.Length Then maxWidth = line.Length
                lineCount += 1
            Next
            ' Width grows 4 pixels per character of the longest line and height grows 25 pixels
            ' per line, from a base of 300 by 115. For example, two lines of 10 and 20 characters
            ' give a 380 by 165 client area.
            maxWidth = 300 + (maxWidth * 4)
            lineCount = 115 + (lineCount * 25)

            ' The caps keep the box at most 700 by 600. From 20 lines on the height stops growing,
            ' since 20 lines would already give 615.
            If maxWidth > 700 Then maxWidth = 700
            If lineCount > 600 Then lineCount = 600

            DialogMsg.TextBox1.Text = text
            DialogMsg.Cancel_Button.Visible = showCancel
            DialogMsg.NO_Button.Visible = showNo
            DialogMsg.TextBox1.ForeColor = textColor
            DialogMsg.ClientSize = New System.Drawing.Size(maxWidth, lineCount)
            DialogMsg.ImagMsg.Image = image
            DialogMsg.lblTitle.Text = MainAqar.Text
            DialogMsg.ShowDialog()
        Catch ee As Exception    'operation aborted 
            MsgBox(ee.Message, MsgBoxStyle.Information + vbMsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Loads the rows of query into CustBros, clears its search box, shows the row count and opens
    ''' the window modally; callers check CustBros.DialogResult afterwards. If the query fails, a
    ''' message box appears and the window is not opened.
    ''' </summary>
    Public Sub ShowBrowse(query As String, tableName As String, title As String)

        Try
            CustBros.AEDataSet.Bros.Rows.Clear()
            CustBros.Serch_Tx.Text = ""
            CustBros.BrosDataTblA.SelectCommand.Connection = Conn
            CustBros.BrosDataTblA.SelectCommand.CommandText = query
            CustBros.BrosDataTblA.Fill(CustBros.AEDataSet.Bros)
            CustBros.TblNam.Text = tableName
            CustBros.Text = title
            CustBros.LstBx_Cont.Text = "Count " & CustBros.BrosDataBS.Count
            CustBros.ShowDialog()

        Catch ee As Exception    'operation aborted 
            MsgBox(ee.Message, MsgBoxStyle.Information + vbMsgBoxRight, MainAqar.Text)

        End Try
    End Sub
    ''' <summary>
    ''' Same steps as ShowBrowse, on the BrosMulti window and its own data set, adapter and binding
    ''' source.
    ''' </summary>
    Public Sub ShowBrowseMulti(query As String, tableName As String, title As String)

        Try
            BrosMulti.BrosDS.Bros.Rows.Clear()
            BrosMulti.Serch_Tx.Text = ""
            BrosMulti.BrosTA.SelectCommand.Connection = Conn
            BrosMulti.BrosTA.SelectCommand.CommandText = query
            BrosMulti.BrosTA.Fill(BrosMulti.BrosDS.Bros)
            BrosMulti.TblNamTx.Text = tableName
            BrosMulti.Text = title
            BrosMulti.LstBx_Cont.Text = "Count " & BrosMulti.BrosBS.Count
            BrosMulti.ShowDialog()
        Catch ee As Exception    'operation aborted 
            MsgBox(ee.Message, MsgBoxStyle.Information + vbMsgBoxRight, MainAqar.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the data for one RDLC report on the shared FrmRepV viewer and applies the printer,
    ''' margin, paper and copy settings kept in the ini section printSection. It then refills the
    ''' company table from FrmRepV.ComTA's current query text and shows the viewer. Callers that
    ''' need their own header columns set that query text before the call.
    ''' </summary>
    Public Sub ShowReport(title As String, reportNo As String, dataMember As String, reportFile As String, query As String, table As DataTable, printSection As String, Optional landscape As Boolean = False, Optional sortText As String = "", Optional mergeTable As DataTable = Nothing)
        Try
            Dim printerName As String = "" '====== Printer Name 

            FrmRepV.Text = title
            FrmRepV.ReportBS.DataMember = dataMember
            FrmRepV.ReportBS.Sort = sortText
            FrmRepV.RepNo.Text = reportNo
            ' table is cleared in both cases. When a caller passes the dataset's own table named
            ' dataMember together with mergeTable, as PrintSelectedReceipts does, this empties it
            ' before the merge adds the new rows.
            table.Rows.Clear()
            FrmRepV.ReportTA.SelectCommand.Connection = Conn
            FrmRepV.ReportTA.SelectCommand.CommandText = query
            ' With mergeTable the query is not run; the rows come from mergeTable merged into the
            ' dataset table named dataMember.
            If mergeTable Is Nothing Then
                FrmRepV.ReportTA.Fill(table)
            Else
                FrmRepV.AqareDS.Tables(dataMember).Merge(mergeTable)
            End If

            '====  تحميل ملف التقرير 
            FrmRepV.ReportV.ProcessingMode = ProcessingMode.Local
            ' Report files are looked up in the my_Reports folder next to the executable.
            FrmRepV.ReportV.LocalReport.ReportPath = My.Application.Info.DirectoryPath + "\my_Reports\" + reportFile

            printerName = AppIni.GetString(printSection, "PrinterName", "") '====== Printer Name From Ini
            FrmRepV.ReportV.PrinterSettings.PrinterName = printerName

            Dim paperSizeIndex As Integer
            Dim surfaceIndex As Integer
            Dim pageSettings As New Printing.PageSettings
            pageSettings.PrinterSettings.PrinterName = printerName

            ' Margins.Top is in hundredths of an inch and 3.937 is hundredths of an inch per
            ' millimetre, so the ini value reads as millimetres. For example, 10 gives 39.37,
            ' which becomes 39.
            pageSettings.Margins.Top = AppIni.GetString(printSection, "Marg3top", 1) * 3.937

            pageSettings.Margins.Left = AppIni.GetString(printSection, "Marg3Left", 0) * 3.937
            pageSettings.Margins.Right = AppIni.GetString(printSection, "Marg3right", 0) * 3.937

            pageSettings.Margins.Bottom = AppIni.GetString(printSection, "Marg3botu", 0) * 3.937

            ' An index into the printer's PaperSizes list; -1 keeps the printer's default paper.
            ' An index past the end of the list throws, which ends the method in the Catch.
            paperSizeIndex = AppIni.GetInteger(printSection, "foc3S3z3", 0)   ' = ind of Paper Size
            surfaceIndex = AppIni.GetInteger(printSection, "Soorah", 0) '=ind of printer Surface

            ' Any nonzero PaperSizeType also keeps the default paper size.
            If AppIni.GetInteger(printSection, "PaperSizeType", 0) = 0 Then
                If paperSizeIndex <> -1 Then pageSettings.PaperSize = pageSettings.PrinterSettings.PaperSizes(paperSizeIndex)
            End If
            Dim source As New PaperSource()
            ' The paper source is chosen by the raw kind number read from the ini section.
            source.RawKind = AppIni.GetInteger(printSection, "PaperSource", 0)
            pageSettings.PaperSource = source
            ' For the "PrintActiev" section the caller's landscape argument decides the
            ' orientation. Any other section uses its Orintation key, where 0 means landscape.
            If printSection = "PrintActiev" Then pageSettings.Landscape = landscape Else _
            If AppIni.GetInteger(printSection, "Orintation", 0) = 0 Then pageSettings.Landscape = True Else pageSettings.Landscape = False

            ' Copies come from perCopy, with 0 when the key is missing.
            FrmRepV.ReportV.PrinterSettings.Copies = AppIni.GetInteger(printSection, "perCopy", 0)
            FrmRepV.ReportV.SetPageSettings(pageSettings)
            FrmRepV.ReportV.SetDisplayMode(DisplayMode.PrintLayout)
            FrmRepV.ReportV.ZoomMode = ZoomMode.FullPage


            ' With ComTyp 0 the marker text Repl_mobil_Pont is removed from the company query
            ' before the fill. The removal stays in ComTA's command text for later calls too.
            If AppIni.GetInteger("AqarSetings", "ComTyp", 0) = 0 Then
                FrmRepV.ComTA.SelectCommand.CommandText = Replace(FrmRepV.ComTA.SelectCommand.CommandText, "Repl_mobil_Pont", "")
            End If


            ' Only the LnksTxt section also refills the Shrot table.
            If printSection = "LnksTxt" Then
                FrmRepV.AqareDS.Shrot.Rows.Clear()
                FrmRepV.ShrotTA.SelectCommand.Connection = Conn
                FrmRepV.ShrotTA.Fill(FrmRepV.AqareDS.Shrot)
            End If

            ' Runs after the caller has set ComTA's text, so the company row carries whatever
            ' computed columns that text selected.
            FrmRepV.AqareDS.Company.Rows.Clear()
            FrmRepV.ComTA.SelectCommand.Connection = Conn
            FrmRepV.ComTA.Fill(FrmRepV.AqareDS.Company)

            ' Only these receipt layouts get a QR code. With PrnQrR 0, the seller name and VAT
            ' number come from the current report row, replacing what the caller left in
            ' QrSellerName and QrVatNo, and two columns are copied within that row.
            If reportFile = "vrCuzn0.rdlc" Or reportFile.StartsWith("wt3.rdlc") Then


                If AppIni.GetInteger("AqarSetings", "PrnQrR", 1) = 0 Then
                    QrSellerName = FrmRepV.ReportBS.Current("Ref")
                    QrVatNo = FrmRepV.ReportBS.Current("VatRqm")
                    FrmRepV.ReportBS.Current("KID") = FrmRepV.ReportBS.Current("DMen")
                    FrmRepV.ReportBS.Current("Cash") = FrmRepV.ReportBS.Current("KidLEft")
                    FrmRepV.ReportBS.EndEdit()

                End If


                ' The QR bytes are built from the seller name, VAT number, QrDateTime and the
                ' SumTotal and SumVat totals formatted with two decimals (1150 gives "1150.00").
                ' They are written into the current row only.
                Dim qrMaker As New InvSaQR
                FrmRepV.ReportBS.Current("QrName") = QrSellerName
                FrmRepV.ReportBS.Current("QrVat") = QrVatNo
                FrmRepV.ReportBS.Current("QR") = qrMaker.getQRbyt(QrSellerName, QrVatNo, QrDateTime, SumTotal.ToString("0.00"), SumVat.ToString("0.00"))
                FrmRepV.ReportBS.EndEdit()


            End If

            FrmRepV.ReportV.RefreshReport()

            ' Show does not wait, so the caller goes on while the viewer stays open.
            FrmRepV.Show()

        Catch ee As Exception    'operation aborted 
            MsgBox(ee.Message, MsgBoxStyle.Information + vbMsgBoxRight, MainAqar.Text)
        End Try
    End Sub
    ''' <summary>
    ''' Asks SndSerch for search values and, on OK, sets source.Filter to the current WorkYear plus
    ''' one condition per filled field, copying the same text to MonthFilter. Cancel leaves the
    ''' filter as it was.
    ''' </summary>
    Public Sub SearchFilterSource(noLabel As String, caption As String, source As Windows.Forms.BindingSource, amelTable As String, moqablColumn As String, noColumn As String, showNo As Boolean, showEshar As Boolean, showKhadma As Boolean)


        Try
            Dim noFilter As String = ""
            Dim dateFilter As String = ""
            Dim esharFilter As String = ""
            Dim khadmaFilter As String = ""
            Dim amelFilter As String = ""
            Dim malkFilter As String = ""
            Dim aqarFilter As String = ""
            Dim moqablFilter As String = ""


            SndSerch.AmelNamL.Text = caption
            SndSerch.NoPanel.Visible = showNo
            SndSerch.NoLabel.Text = noLabel
            SndSerch.EsharPanl.Visible = showEshar
            SndSerch.KhdmaPanl.Visible = showKhadma

            If SndSerch.ShowDialog() = DialogResult.OK Then

                ' Quotes are doubled so that typed text stays inside the LIKE literal.
                If Trim(SndSerch.NoMenTx.Text).Length > 0 Then noFilter = " AND ( " & noColumn & " LIKE '%" & Replace(SndSerch.NoMenTx.Text, "'", "''") & "%') "


                ' FormatDate writes both dates quoted in MM/dd/yyyy, and the Dat column is
                ' compared with both ends included.
                If SndSerch.DatCB.Checked = True Then dateFilter = String.Format(" AND ( Dat >= {0} AND Dat <= {1} )", FormatDate(SndSerch.DatMen.Value, "MM/dd/yyyy"), FormatDate(SndSerch.DatTo.Value, "MM/dd/yyyy"))

                ' NoLabel holds the noLabel argument, so these type conditions apply only to the
                ' "EsharId" and "KhadmaId" searches. The pattern has a leading % only, so it
                ' matches type names that end in the chosen text.
                If SndSerch.NoLabel.Text = "EsharId" Then esharFilter = " AND Esharat.EsharTypNam LIKE '%" & Replace(SndSerch.EsharTypCb.Text, "'", "''") & "'"

                If SndSerch.NoLabel.Text = "KhadmaId" Then khadmaFilter = " AND Khadamat.KhadmaTypNam LIKE '%" & Replace(SndSerch.KhadmaTypCb.Text, "'", "''") & "'"

                ' The AmelId condition opens a parenthesis, and the owner and unit ids join it
                ' with OR. For example, AmelId 5 and MalkId 7 give " AND ( T.AmelId = 5 OR
                ' MalkId = 7 ) ".
                If IsNumeric(SndSerch.AmelIDTx.Text) = True Then amelFilter = " AND ( " & amelTable & ".AmelId = " & SndSerch.AmelIDTx.Text

                If IsNumeric(SndSerch.MalkIDTx.Text) = True Then malkFilter = " OR   MalkId = " & SndSerch.MalkIDTx.Text

                ' Inside the OR group, AND binds tighter, so the unit condition reads AqarId = n
                ' AND AqarTyp LIKE '%type'.
                If IsNumeric(SndSerch.AqarIDTx.Text) = True Then aqarFilter = " OR  AqarId = " & SndSerch.AqarIDTx.Text & " AND AqarTyp LIKE '%" & Replace(SndSerch.TypTx.Text, "'", "''") & "'"

                ' Closes the parenthesis opened by the AmelId condition; it is added only when
                ' that condition exists.
                If amelFilter <> "" Then aqarFilter = aqarFilter & " ) "

                If Trim(SndSerch.MoqablTX.Text).Length > 0 Then moqablFilter = " AND ( " & moqablColumn & " LIKE '%" & Replace(SndSerch.MoqablTX.Text, "'", "''") & "%') "

                ' MonthFilter keeps the same text so that other code can reuse it.
                MonthFilter = "Vat = " & CStr(WorkYear) & noFilter & dateFilter & esharFilter & khadmaFilter & amelFilter & malkFilter & aqarFilter & moqablFilter
                source.Filter = "Vat = " & CStr(WorkYear) & noFilter & dateFilter & esharFilter & khadmaFilter & amelFilter & malkFilter & aqarFilter & moqablFilter

                ' When nothing matches, the user is told and the filter is cleared, so the source
                ' shows all its rows again.
                If source.Count = 0 Then
                    ShowMessage("No Filter ...!", False, False, My.Resources.MsgInfo, Color.Black)
                    source.Filter = ""
                    Exit Sub
                End If

            End If
        Catch ee As Exception    'operation aborted 
            MsgBox(ee.Message, MsgBoxStyle.Information + vbMsgBoxRight, MainAqar.Text)
        End Try


    End Sub
    ''' <summary>
    ''' Uses the same dialog and conditions as SearchFilterSource, but compares dates on BillDat,
    ''' leaves out the WorkYear condition and applies nothing itself. It stores the text in
    ''' SearchFilter, which begins with " AND" when any field is filled, so the caller must place it
    ''' after a condition of its own. Cancel leaves SearchFilter unchanged.
    ''' </summary>
    Public Sub BuildSearchFilter(noLabel As String, caption As String, amelTable As String, moqablColumn As String, noColumn As String, showNo As Boolean, showEshar As Boolean, showKhadma As Boolean)

        Try
            Dim noFilter As String = ""
            Dim dateFilter As String = ""
            Dim esharFilter As String = ""
            Dim khadmaFilter As String = ""
            Dim amelFilter As String = ""
            Dim malkFilter As String = ""
            Dim aqarFilter As String = ""
            Dim moqablFilter As String = ""

            SndSerch.AmelNamL.Text = caption
            SndSerch.NoPanel.Visible = showNo

            SndSerch.NoLabel.Text = noLabel
            SndSerch.EsharPanl.Visible = showEshar
            SndSerch.KhdmaPanl.Visible = showKhadma

            If SndSerch.ShowDialog() = DialogResult.OK Then

                If Trim(SndSerch.NoMenTx.Text).Length > 0 Then noFilter = " AND ( " & noColumn & " LIKE '%" & Replace(SndSerch.NoMenTx.Text, "'", "''") & "%') "


                If SndSerch.DatCB.Checked = True Then dateFilter = String.Format(" AND ( BillDat >= {0} AND BillDat <= {1} )", FormatDate(SndSerch.DatMen.Value, "MM/dd/yyyy"), FormatDate(SndSerch.DatTo.Value, "MM/dd/yyyy"))

                If SndSerch.NoLabel.Text = "EsharId" Then esharFilter = " AND Esharat.EsharTypNam LIKE '%" & Replace(SndSerch.EsharTypCb.Text, "'", "''") & "'"

                If SndSerch.NoLabel.Text = "KhadmaId" Then khadmaFilter = " AND Khadamat.KhadmaTypNam LIKE '%" & Replace(SndSerch.KhadmaTypCb.Text, "'", "''") & "'"

                If IsNumeric(SndSerch.AmelIDTx.Text) = True Then amelFilter = " AND ( " & amelTable & ".AmelId = " & SndSerch.AmelIDTx.Text

                If IsNumeric(SndSerch.MalkIDTx.Text) = True Then malkFilter = " OR   MalkId = " & SndSerch.MalkIDTx.Text

                If IsNumeric(SndSerch.AqarIDTx.Text) = True Then aqarFilter = " OR  AqarId = " & SndSerch.AqarIDTx.Text & " AND AqarTyp LIKE '%" & Replace(SndSerch.TypTx.Text, "'", "''") & "'"

                If amelFilter <> "" Then aqarFilter = aqarFilter & " ) "

                ' Unlike in SearchFilterSource, text made only of spaces still adds a condition
                ' here.
                If SndSerch.MoqablTX.Text <> "" Then moqablFilter = " AND ( " & moqablColumn & " LIKE '%" & Replace(SndSerch.MoqablTX.Text, "'", "''") & "%') "


                SearchFilter = noFilter & dateFilter & esharFilter & khadmaFilter & amelFilter & malkFilter & aqarFilter & moqablFilter

            End If
        Catch ee As Exception    'operation aborted 
            MsgBox(ee.Message, MsgBoxStyle.Information + vbMsgBoxRight, MainAqar.Text)
        End Try


    End Sub

    ''' <summary>
    ''' Refills CustBros's rows from query without showing the window, so an open browse window can
    ''' be reloaded.
    ''' </summary>
    Public Sub FillBrowse(query As String)

        Try
            CustBros.AEDataSet.Bros.Rows.Clear()

            CustBros.BrosDataTblA.SelectCommand.Connection = Conn
            CustBros.BrosDataTblA.SelectCommand.CommandText = query
            CustBros.BrosDataTblA.Fill(CustBros.AEDataSet.Bros)

        Catch ee As Exception    'operation aborted 
            MsgBox(ee.Message, MsgBoxStyle.Information + vbMsgBoxRight, MainAqar.Text)
        End Try


    End Sub
    ''' <summary>
    ''' Returns defaultValue for text that isn't numeric or doesn't fit an Integer. CInt rounds
    ''' numeric text to the nearest even value on halves, so "2.5" gives 2 and "3.5" gives 4.
    ''' </summary>
    Public Function ToInt(value As String, Optional defaultValue As Integer = 0) As Integer

        Try

            If Not (IsNumeric(value)) Then
                value = CStr(defaultValue)
            End If
            ToInt = CInt(value)

        Catch ex As Exception
            Return defaultValue

        End Try


    End Function
    Public Function ToDbl(value As String) As Double


        Try

            value = CStr(Convert.ToDouble(value))
            ToDbl = CDbl(value)
        Catch ex As Exception
            Return 0

        End Try


    End Function

    ''' <summary>
    ''' In Visual Basic, CInt of a Boolean gives -1 for True and 0 for False, so this returns -1,
    ''' not 1, for True.
    ''' </summary>
    Public Function BoolToInt(value As Boolean) As Integer
        Try
            If value = True Then
                value = True
            Else
                value = False
            End If
            BoolToInt = CInt(value)
        Catch ex As Exception
            Return CInt(value)

        End Try

    End Function

    ''' <summary>
    ''' Returns " column BETWEEN 'from' AND  'to' " with both dates written by FormatDate in
    ''' MM/dd/yyyy. With beforeOnly it instead covers everything before fromPicker's day: from
    ''' fromPicker.MinDate moved 200 years later up to the day before. Errors give "".
    ''' </summary>
    Public Function DateRangeFilter(column As String, fromPicker As DateTimePicker, toPicker As DateTimePicker, beforeOnly As Boolean) As String
        Try

            Dim filter As String
            If beforeOnly = False Then filter = String.Format(" " & column & " BETWEEN {0} AND  {1} ", FormatDate(fromPicker.Value, "MM/dd/yyyy"), FormatDate(toPicker.Value, "MM/dd/yyyy")) Else _
            filter = String.Format(" " & column & " BETWEEN {0} AND  {1} ", FormatDate(fromPicker.MinDate.AddYears(200), "MM/dd/yyyy"), FormatDate(fromPicker.Value.AddDays(-1), "MM/dd/yyyy"))

            DateRangeFilter = filter
        Catch ee As Exception    'operation aborted 
            DateRangeFilter = ""
        End Try


    End Function
    ''' <summary>
    ''' Works like the beforeOnly form of DateRangeFilter, but wraps the condition in parentheses
    ''' and ends at toPicker's day itself.
    ''' </summary>
    Public Function DateUpToFilter(column As String, fromPicker As DateTimePicker, toPicker As DateTimePicker) As String
        Try

            Dim filter As String = String.Format(" ( " & column & " BETWEEN {0} AND {1} ) ", FormatDate(fromPicker.MinDate.AddYears(200), "MM/dd/yyyy"), FormatDate(toPicker.Value, "MM/dd/yyyy"))

            DateUpToFilter = filter
        Catch ee As Exception    'operation aborted 
            DateUpToFilter = ""
        End Try


    End Function


    ''' <summary>
    ''' Parses value under the current culture and returns it formatted and wrapped in single
    ''' quotes, ready to paste into SQL text; unparsable text returns "Error" without quotes. A Date
    ''' argument is first turned into text by Visual Basic's conversion and then parsed back.
    ''' </summary>
    Public Function FormatDate(value As String, Optional format As String = "yyyy-MM-dd") As String
        Try
            Dim culture As System.Globalization.CultureInfo
            culture = New System.Globalization.CultureInfo("en-Us")
            Dim parsed As DateTime = DateTime.Parse(value)

            ' Years before 1900 are formatted under en-US on the Gregorian calendar. Later years
            ' use the current culture, whose date separator replaces each / in format.
            If DateAndTime.Year(parsed) < 1900 Then
                culture.DateTimeFormat.Calendar = New System.Globalization.GregorianCalendar()
                Return "'" & parsed.ToString(format, culture) & "'"
            Else
                Return "'" & parsed.ToString(format) & "'"
            End If
        Catch ex As Exception
            Return "Error"
        End Try
    End Function

    ''' <summary>
    ''' Formats value on the Hijri calendar with the ar-SA culture for years after 1900, and on the
    ''' Gregorian calendar under en-US otherwise, including year 1900 itself.
    ''' </summary>
    Public Function ToHijri(value As Date, Optional format As String = "M/dd/yyyy") As String
        Dim culture As System.Globalization.CultureInfo
        culture = New System.Globalization.CultureInfo("en-Us")
        Try

            If DateAndTime.Year(value) > 1900 Then
                culture = New System.Globalization.CultureInfo("ar-SA")
                ' Where ar-SA offers no HijriCalendar (Mono offers only its Um Al-Qura Hijri calendar), its own calendar stays.
                If culture.OptionalCalendars.Any(Function(c) TypeOf c Is System.Globalization.HijriCalendar) Then culture.DateTimeFormat.Calendar = New System.Globalization.HijriCalendar()
            Else
                culture = New System.Globalization.CultureInfo("en-Us")
                culture.DateTimeFormat.Calendar = New System.Globalization.GregorianCalendar()
            End If


            Return value.ToString(format, culture)
        Finally
            culture.ClearCachedData()
        End Try
    End Function
    ''' <summary>
    ''' Meant for a KeyPress handler: digits, control keys such as Backspace and the one allowedChar
    ''' pass through, and any other key is swallowed by setting Handled.
    ''' </summary>
    Public Sub DigitsOnly(ByRef args As System.Windows.Forms.KeyPressEventArgs, Optional allowedChar As String = "")


        Try

            If Char.IsDigit(args.KeyChar) Then

                args.Handled = False
            ElseIf Char.IsControl(args.KeyChar) Or args.KeyChar = allowedChar Then
                args.Handled = False

            Else
                args.Handled = True

            End If

        Catch ee As Exception    'operation aborted 
            MsgBox(ee.Message, MsgBoxStyle.Information + vbMsgBoxRight, MainAqar.Text)
        End Try


    End Sub

    ''' <summary>
    ''' Opens and closes Conn once to see whether the database can be reached, and leaves the answer
    ''' in DbConnected, which stays False from the start of the test until the open succeeds.
    ''' </summary>
    Private Sub TestConnection()

        Try
            DbConnected = False
            Conn.Open()
            Conn.Close()

            DbConnected = True

        Catch ee As Exception    'operation aborted 
            DbConnected = False
            MsgBox(ee.Message, MsgBoxStyle.Information + vbMsgBoxRight, MainAqar.Text)
        End Try

    End Sub

    ''' <summary>
    ''' Shows the progress image. With withSplash, it also starts TestConnection on a new thread
    ''' before showing the splash form modally, so the test runs while the splash is on screen. On
    ''' Error Resume Next skips any failing step.
    ''' </summary>
    Public Sub ShowProgress(Optional withSplash As Boolean = False)

        On Error Resume Next

        MainAqar.ProgresImg.Visible = True

        '=================== Show Form

        If withSplash = True Then
            ConnectThread = New System.Threading.Thread(AddressOf TestConnection)
            ConnectThread.Start()

            SplashScreenForm = New SplashForm
            SplashScreenForm.ShowDialog()

        End If

    End Sub

    ''' <summary>
    ''' Counterpart of ShowProgress; it hides only the image.
    ''' </summary>
    Public Sub HideProgress()

        On Error Resume Next

        MainAqar.ProgresImg.Visible = False

    End Sub


    Public Sub PlayClick()

        On Error Resume Next
        My.Computer.Audio.Play(ClickSoundPath)

    End Sub

    ''' <summary>
    ''' A new PrinterSettings starts on the system's default printer, so its PrinterName is that
    ''' printer's name.
    ''' </summary>
    Public Function DefaultPrinterName() As String

        Dim settings = New System.Drawing.Printing.PrinterSettings
        Return settings.PrinterName
    End Function

    ''' <summary>
    ''' Doubles each single quote so the text can sit inside a '...' SQL literal; e.g. it's becomes
    ''' it''s.
    ''' </summary>
    Private Function SqlLiteral(value As String) As String
        Return Replace(value, "'", "''")
    End Function

    ''' <summary>
    ''' Runs a statement on a new SQL Server connection built from SqlConnString and returns a fixed
    ''' success text. Finally closes and disposes the connection whether or not the statement ran.
    ''' </summary>
    Public Function SqlExecute(query As String) As String


        SqlConn = New SqlClient.SqlConnection(SqlConnString)
        SqlCmd = New SqlClient.SqlCommand(query, SqlConn)
        Try
            SqlConn.Open()
            SqlCmd.ExecuteNonQuery()
            Return "Add Billd Succeful "

        Catch ei As OleDb.OleDbException
            Return ("Error :" & ei.Message)
        Finally
            SqlConn.Close()
            SqlConn.Dispose()
        End Try

    End Function
    ''' <summary>
    ''' Reads every row of query and puts the first column's text into ResultList, then returns the
    ''' reader. Finally closes the connection before the caller gets the reader, so callers take the
    ''' values from ResultList.
    ''' </summary>
    Public Function SqlReaderFill(query As String) As SqlDataReader

        SqlConn = New SqlClient.SqlConnection(SqlConnString)
        SqlCmd = New SqlClient.SqlCommand(query, SqlConn)
        Try
            SqlConn.Open()
            SqlReader = SqlCmd.ExecuteReader

            ResultList.Items.Clear()
            Do While SqlReader.Read()
                ResultList.Items.Add(SqlReader(0).ToString)
            Loop


            Return SqlReader

        Catch ei As OleDb.OleDbException

            Return SqlReader

        Finally
            SqlConn.Close()
            SqlConn.Dispose()
        End Try


    End Function
    ''' <summary>
    ''' Returns the first column of the first row as text and also keeps it in ScalarResult.
    ''' </summary>
    Public Function SqlScalar(query As String) As String
        SqlConn = New SqlClient.SqlConnection(SqlConnString)
        SqlCmd = New SqlClient.SqlCommand(query, SqlConn)
        Try
            SqlConn.Open()

            ScalarResult = SqlCmd.ExecuteScalar

            Return ScalarResult

        Catch ei As OleDb.OleDbException
            Return ("")

        Finally
            SqlConn.Close()
            SqlConn.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Opens the MapSelct form on a map page and, on OK, writes its latitude and longitude into
    ''' locationBox as "lat,long". An empty box starts on one default view; otherwise the box's
    ''' text, with spaces turned into %20, is appended to another view's address. Any exception
    ''' clears the box.
    ''' </summary>
    Public Sub SelectMapLocation(locationBox As TextBox)


        Try
            Dim mapForm As New MapSelct
            Dim location = String.Empty
            Dim baseUrl As String = If(locationBox.Text = String.Empty, "https://www.google.com.sa/maps/@24.1662,46.6269,10z?hl=en", "https://www.google.com.kw/maps/@29.319043,47.940899,15z?hl=ar")

            Dim sb As New StringBuilder()
            sb.Append(baseUrl)

            If locationBox.Text <> String.Empty Then
                location = locationBox.Text.Replace(" ", "%20")
                sb.Append(location)
            End If

            mapForm.UrlTx = sb.ToString

            If mapForm.ShowDialog() = DialogResult.OK Then

                locationBox.Text = mapForm.TxLATITUD.Text & "," & mapForm.TxLONGITUD.Text
            End If
        Catch eo As Exception    'operation aborted 
            locationBox.Text = ""

        End Try

    End Sub

    ''' <summary>
    ''' Opens a maps page in the default browser. Each of the location, city and area texts that is
    ''' filled is appended with spaces turned into %20, followed by the same view parameters.
    ''' </summary>
    Public Sub OpenMap(locationBox As TextBox, cityBox As ComboBox, areaBox As ComboBox)

        Try
            Dim location As String = ""
            Dim city As String = ""
            Dim area As String = ""
            Dim unused As String = ""
            Dim sb As New StringBuilder()


            sb.Append("https://www.google.com.kw/maps/@29.319043,47.940899,15z?hl=ar")

            If locationBox.Text <> "" Then
                location = locationBox.Text.Replace(" ", "%20")

                sb.Append(location & "&t=/&z=14&t=h&hl=ar")

            End If


            ' A city or area of "" or " - " counts as not chosen and adds nothing.
            If cityBox.Text = "" Or cityBox.Text = " - " Then
            Else
                city = cityBox.Text.Replace(" ", "%20")
                sb.Append(city & "&t=/&z=14&t=h&hl=ar")

            End If

            If areaBox.Text = "" Or areaBox.Text = " - " Then
            Else
                area = areaBox.Text.Replace(" ", "%20")
                sb.Append(area & "&t=/&z=14&t=h&hl=ar")

            End If

            ' Exceptions from building or opening the address are swallowed without a message.
            System.Diagnostics.Process.Start(sb.ToString)


        Catch ee As Exception    'operation aborted 


        End Try

    End Sub

    ''' <summary>
    ''' Encrypts text with Simple3Des under a fixed key text followed by keySuffix, and Decrypt must
    ''' be given the same suffix. SaveKeyDates and the key-date readers use "Dt"; CheckRegistration
    ''' uses "Type5". Any exception yields "".
    ''' </summary>
    Public Function Encrypt(text As String, Optional keySuffix As String = "") As String
        Try

            Dim key As String = "YOUR_ENCRYPTION_KEY" & keySuffix
            Dim des = New Simple3Des(key)
            Dim result = des.EncryptData(text)

            Return result

        Catch eo As Exception    'operation aborted 
            Return ""
        End Try


    End Function
    ''' <summary>
    ''' Reverses Encrypt for the same keySuffix. Only a CryptographicException is turned into "";
    ''' other exceptions reach the caller.
    ''' </summary>
    Public Function Decrypt(text As String, Optional keySuffix As String = "") As String

        Dim key As String = "YOUR_ENCRYPTION_KEY" & keySuffix
        Dim des = New Simple3Des(key)
        Try
            Dim result = des.DecryptData(text)
            Return result
        Catch eo As CryptographicException
            Return ""
        End Try

    End Function

    ''' <summary>
    ''' Writes the two key dates, encrypted with the "Dt" suffix, to the same keys in both ini
    ''' files, and then reloads KeyStartDate and KeyEndDate from AppIni.
    ''' </summary>
    Public Sub SaveKeyDates(startDate As String, endDate As String)    '=Seter Login Data Setings

        On Error Resume Next
        ' FormatDate quotes its result, so the quotes are removed before encrypting. Under On
        ' Error Resume Next a failing step is skipped and the remaining steps still run.
        startDate = Replace(FormatDate(startDate, "MM/dd/yyyy"), "'", "")
        endDate = Replace(FormatDate(endDate, "MM/dd/yyyy"), "'", "")
        AppIni.WriteString("DBInfo", "DBSrv", Encrypt(startDate, "Dt"))
        AppIni.WriteString("DBInfo", "DBPas", Encrypt(endDate, "Dt"))
        LocalIni.WriteString("DBInfo", "DBSrv", Encrypt(startDate, "Dt"))
        LocalIni.WriteString("DBInfo", "DBPas", Encrypt(endDate, "Dt"))

        KeyStartDate = GetKeyStartDate(True)
        KeyEndDate = GetKeyEndDate(True)

    End Sub

    ''' <summary>
    ''' Builds an HTML table from title, body, code, date text and footer, and sends it with SSL
    ''' through the SMTP account in the GMailSet ini section. Returns True once Send returns, and
    ''' False on any exception.
    ''' </summary>
    Public Function SendMail(toAddress As String, subject As String, title As String, body As String, footer As String, code As String, dateText As String, mailType As String) As Boolean

        Try
            Dim headerColor As String = "#DF7C69" 'HTMLCODE Color
            Dim bodyColor As String = "#FFF49C" 'HTMLCODE Color
            Dim dateWidth As String = "300"
            Dim footerWidth As String = "600"
            Dim cellWidth As String = "250"


            ' The "Licene" mail type uses other colours and wider cells.
            If mailType = "Licene" Then

                headerColor = "#DD8E45"
                bodyColor = "#CCB6EF"
                dateWidth = "402"
                footerWidth = "800"
                cellWidth = "302"

            End If

            ' An empty code also blanks the width of the date cell.
            If code = "" Then dateWidth = ""
            ' The [Title], [Body], [Code], [Date] and [Footer] markers are replaced with the
            ' arguments as given, so any HTML in them is kept as markup.
            Dim html As String = "<center><table style='font-family: Tahoma, Arial; font-size: 14px;' cellspacing=0 cellpadding=0 width='" & cellWidth & "' border=0><tr><td width='" & cellWidth & "'><table cellspacing=4 cellpadding=2 width='" & cellWidth & "' border=0><tr><td style='background-color: " & headerColor & "; font-weight: bold; text-align: center;' width='" & cellWidth & "'>[Title]</td></tr><tr><td width='" & cellWidth & "' style='background-color: " & bodyColor & ";'>[Body]</td></tr><tr><td width='" & cellWidth & "'>[Code]</td></tr></table></td></tr><tr><td width='" & dateWidth & "'>[Date]</td></tr><tr><td width='" & footerWidth & "'>[Footer]</td></tr></table></center>"
            html = Replace(html, "[Title]", title)
            html = Replace(html, "[Body]", body)
            html = Replace(html, "[Code]", code)
            html = Replace(html, "[Date]", dateText)
            html = Replace(html, "[Footer]", footer)

            Dim client As SmtpClient
            Dim mail As MailMessage
            ' Server and port come from the ini section, with the defaults shown; a port that
            ' isn't numeric makes CInt throw, and the method returns False.
            Dim smtp As SmtpClient = New SmtpClient(Trim(AppIni.GetString("GMailSet", "smtp", "smtp.Gmail.Com")), CInt(Trim(AppIni.GetString("GMailSet", "smtpport", "587"))))
            ' The password is stored encrypted with an empty key suffix and is decrypted here.
            smtp.Credentials = New NetworkCredential(Trim(AppIni.GetString("GMailSet", "Account", "")), Decrypt(Trim(AppIni.GetString("GMailSet", "Pas", "")), ""))
            client = smtp

            mail = New MailMessage
            mail.From = New MailAddress(Trim(AppIni.GetString("GMailSet", "Account", "")), AppIni.GetString("GMailSet", "AccName", ""))

            mail.To.Add(toAddress)
            mail.Subject = Trim(subject)
            mail.Body = Trim(html)
            ' Code page 65001 is UTF-8, the default when Codpg is missing; body and subject use
            ' the same code page.
            mail.BodyEncoding = System.Text.Encoding.GetEncoding(AppIni.GetInteger("GMailSet", "Codpg", 65001))
            mail.SubjectEncoding = System.Text.Encoding.GetEncoding(AppIni.GetInteger("GMailSet", "Codpg", 65001))
            mail.Priority = MailPriority.Normal
            mail.IsBodyHtml = True
            client.EnableSsl = True
            client.Send(mail)
            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Compares serial with a code worked out from the company's two names, national number and CR
    ''' number. The four texts are joined without spaces, encrypted with the "Type5" suffix and cut
    ''' to 251 characters, and spaces are ignored on both sides. A match saves serial as progid,
    ''' sets SystemActivated and shows the active state; a mismatch clears SystemActivated. Errors
    ''' only beep.
    ''' </summary>
    Public Sub CheckRegistration(serial As String) ' set progid

        Try
            Dim companyKey As String = (Replace(CompanyName, " ", "") & Replace(CompanyName2, " ", "") & Replace(CompanyNationalNo, " ", "") & Replace(CompanyCrNo, " ", ""))


            If Replace(serial, " ", "") = Replace(Mid(Encrypt(companyKey, "Type5"), 1, 251), " ", "") Then

                AboutUs.ProgSerilTx.BackColor = Color.PaleGreen
                AppIni.WriteString("CompanySetings", "progid", serial)
                AboutUs.Label4.Text = "This Software is Register and Active"
                MainAqar.DemoVer.Text = "Fool Version"
                SystemActivated = True

                AboutUs.PanlEdt.Visible = False
                AboutUs.PanlActiv.Visible = True
                AboutUs.ProgSerilTx.Text = serial

            Else
                SystemActivated = False
                AboutUs.Label4.Text = "This Software is Not Register and Demo Version "
                MainAqar.DemoVer.Text = "Please Contact With Us"
                AboutUs.ProgSerilTx.BackColor = Color.Pink

            End If

        Catch ee As Exception    'operation aborted 
            Beep()
        End Try

    End Sub
    ''' <summary>
    ''' A message containing "Fatal error in decoder" opens Rep_DialogMsg instead of the usual error
    ''' box. If showing either fails, the exception's own message is shown.
    ''' </summary>
    Public Sub ShowReportError(message As String)

        Try

            If message.Contains("Fatal error in decoder") Then

                Rep_DialogMsg.ShowDialog()
            Else
                ShowMessage(message, False, False, My.Resources.MsgError, Color.Red)

            End If

        Catch ee As Exception
            ShowMessage(ee.Message, False, False, My.Resources.MsgError, Color.Red)

        End Try
    End Sub

    ''' <summary>
    ''' Decrypts the stored start date from AppIni, or from LocalIni when useAppIni is False, and
    ''' reads it as hyphen-separated year, month and day parts. Text that doesn't give three valid
    ''' parts returns a fixed fallback date.
    ''' </summary>
    Public Function GetKeyStartDate(Optional useAppIni As Boolean = True) As Date

        Dim calendar As New System.Globalization.GregorianCalendar

        Dim stored As String
        Dim partNo As Integer = 0
        Dim year As Integer
        Dim month As Integer
        Dim day As Integer
        If useAppIni = True Then stored = Decrypt(AppIni.GetString("DBInfo", "DBSrv", "KEY_START_DEFAULT"), "Dt") Else _
stored = Decrypt(LocalIni.GetString("DBInfo", "DBSrv", "KEY_START_DEFAULT"), "Dt")
        Try


            ' Parts after the third are ignored. With fewer than three, month or day stays 0 and
            ' New Date throws, which leads to the fallback.
            For Each part In stored.Split("-")
                partNo += 1
                If CStr(partNo) = "1" Then
                    year = CInt(part) 'year
                ElseIf CStr(partNo) = "2" Then
                    month = CInt(part) 'month
                ElseIf CStr(partNo) = "3" Then
                    day = CInt(part) 'day
                End If
            Next
            Return New Date(year, month, day, calendar)
        Catch eo As Exception
            Return New Date(2017, 6, 20, calendar)

        End Try

    End Function
    ''' <summary>
    ''' Same steps as GetKeyStartDate, for the end date under the DBPas key, with its own fallback
    ''' date.
    ''' </summary>
    Public Function GetKeyEndDate(Optional useAppIni As Boolean = True) As Date

        Dim calendar As New System.Globalization.GregorianCalendar

        Dim stored As String
        Dim partNo As Integer = 0
        Dim year As Integer
        Dim month As Integer
        Dim day As Integer
        If useAppIni = True Then stored = Decrypt(AppIni.GetString("DBInfo", "DBPas", "KEY_END_DEFAULT"), "Dt") Else _
stored = Decrypt(LocalIni.GetString("DBInfo", "DBPas", "KEY_END_DEFAULT"), "Dt")
        Try


            For Each part In stored.Split("-")
                partNo += 1
                If CStr(partNo) = "1" Then
                    year = CInt(part) 'year
                ElseIf CStr(partNo) = "2" Then
                    month = CInt(part) 'month
                ElseIf CStr(partNo) = "3" Then
                    day = CInt(part) 'day
                End If
            Next
            Return New Date(year, month, day, calendar)
        Catch eo As Exception
            Return New Date(2017, 6, 30, calendar)

        End Try

    End Function

    ''' <summary>
    ''' A Date's Year, Month and Day are already Gregorian, so this returns the same day at midnight
    ''' and drops the time; on failure it returns Now.
    ''' </summary>
    Public Function ToGregorian(value As Date) As Date
        Dim calendar As New System.Globalization.GregorianCalendar
        Try

            Return New Date(value.Year, value.Month, value.Day, calendar)

        Catch ee As Exception
            Return Now

        End Try

    End Function
    ''' <summary>
    ''' Joins every run of digits in text and returns the result as a number without leading zeros:
    ''' "INV-12-A05" gives "1205" and "A007" gives "7". Text with no digits, or with more digits
    ''' than an Int64 holds, returns "0".
    ''' </summary>
    Public Function ExtractNumber(text As String) As String
        Try

            Dim matches As MatchCollection
            Dim digits As String
            digits = String.Empty
            matches = Regex.Matches(text, "\d+")
            For Each found As Match In matches
                digits = digits + found.ToString
            Next

            ExtractNumber = CStr(Convert.ToInt64(digits))

        Catch ee As Exception
            ExtractNumber = 0

        End Try
    End Function

    ''' <summary>
    ''' Joins the digit runs as they are and keeps leading zeros, so "A007" gives "007"; text with
    ''' no digits gives "".
    ''' </summary>
    Public Function ExtractDigits(text As String) As String
        Try

            Dim matches As MatchCollection
            Dim digits As String
            digits = String.Empty
            matches = Regex.Matches(text, "\d+")
            For Each found As Match In matches
                digits = digits + found.ToString
            Next

            ExtractDigits = digits

        Catch ee As Exception
            ExtractDigits = ""

        End Try
    End Function


    ''' <summary>
    ''' Removes spaces and, when PhonePrefix is set, keeps the last PhoneLength - 1 characters of
    ''' each number and puts the prefix in front. For example, prefix 966 and length 10 turn "050
    ''' 123 4567" into "966501234567". Text of four characters or fewer comes back with only its
    ''' spaces removed.
    ''' </summary>
    Public Function FormatPhone(phones As String, Optional manyNumbers As Boolean = False) As String


        Try

            phones = Replace(phones, " ", "")
            If phones.Length > 4 Then
                If manyNumbers = True Then
                    Dim result = ""
                    ' In many-numbers mode, entries of four characters or fewer are dropped and
                    ' the rest are joined again with commas, with the last comma removed.
                    For Each number In phones.Split(",")
                        If number.Length > 4 Then
                            If PhonePrefix.Length > 0 Then
                                ' Mid needs a start of at least 1, so a number shorter than
                                ' PhoneLength - 1 characters throws and the whole call returns "".
                                ' For example, 8 digits with length 10 gives start 0.
                                result += PhonePrefix & Mid(number, (number.Length - (ToInt(PhoneLength, 0) - 2))) & ","

                            Else
                                result += number & ","

                            End If

                        End If
                    Next
                    ' If every entry was dropped, result is empty, Remove throws and the call
                    ' returns "".
                    phones = result.Remove(result.Length - 1, 1)
                Else

                    If PhonePrefix.Length > 0 Then phones = PhonePrefix & Mid(phones, (phones.Length - (ToInt(PhoneLength, 0) - 2)))

                End If
            End If
            Return phones
        Catch ee As Exception
            Return CStr("")

        End Try

    End Function
    ''' <summary>
    ''' Returns "TOP n " for a positive count stored under key in the Printing section, ready to
    ''' follow SELECT; e.g. 5 gives "TOP 5 ". Otherwise it returns a single space, so the query text
    ''' still reads correctly.
    ''' </summary>
    Public Function PrintSelect(key As String) As String
        Try
            Dim result As String = ""

            Dim count As Integer = AppIni.GetInteger("Printing", key, 0)
            If ToInt(count, 0) > 0 Then

                result = "TOP " & CStr(count) & " "
            Else

                result = " "
            End If

            Return result
        Catch ee As Exception
            Return " "

        End Try

    End Function
    ''' <summary>
    ''' Returns the same stored count as text, or "0" when the count is missing or not positive.
    ''' </summary>
    Public Function PrintValue(key As String) As String

        Try
            Dim result As String = ""
            Dim count As Integer = AppIni.GetInteger("Printing", key, 0)
            If ToInt(count, 0) > 0 Then

                result = CStr(count)
            Else

                result = "0"
            End If

            Return result
        Catch ee As Exception
            Return " "

        End Try

    End Function

    ''' <summary>
    ''' Maps the control's text to 0, 1 or 2. Any other text falls through and returns the
    ''' function's default of 0, the same as "Gregorian".
    ''' </summary>
    Public Function CalendarIndex(ctrl As Control) As Integer
        Select Case ctrl.Text
            Case "Gregorian"
                Return 0
            Case "Kuwait"
                Return 1
            Case "Hijri"
                Return 2
        End Select


    End Function
    ''' <summary>
    ''' Prints the CustBills report of connected bills of one block type for WorkYear. For the four
    ''' listed kinds, the user first picks a customer in the browse window; after OK the bills are
    ''' narrowed to SelectedCustId and custName becomes the picked name. Other kinds, or a cancelled
    ''' pick, print the bills of every customer of that type.
    ''' </summary>
    Public Sub PrintCustomerBills(custName As String, reportKind As String)

        Try

            Dim custFilter As String = ""
            Dim custCond As String = ""
            Dim billTable As String = "Billd"
            Dim query As String

            Select Case reportKind
                Case "Shaqaqe", "Room", "Mahal", "Eqar"
                    ' Eqar customers are looked up through the Billd_sendW table instead of Billd,
                    ' but the report itself still reads Billd.
                    If reportKind = "Eqar" Then billTable = "Billd_sendW"
                    custFilter = " AND ( BlockType = '" & reportKind & "' OR CustTyp = '" & reportKind & "' ) "
                    ShowBrowse("Select DISTINCT Customers.CustId, Customers.CustName, Customers.CustAdress, Customers.CustTyp From Customers INNER JOIN " & billTable & " ON Customers.CustId = " & billTable & ".CustId WHERE ( " & billTable & ".IsConnect = 1 ) AND ( " & billTable & ".IsDeleted <> 1 ) AND ( " & billTable & ".IsSpend = 0 ) AND " & billTable & ".Vat = " & CStr(WorkYear), "CustName", "Customers")

                    If CustBros.DialogResult = DialogResult.OK Then
                        ' The id column is named after the kind, so "Room" gives RoomId > 0.
                        custCond = " AND ( " & reportKind & "Id > 0 ) AND Billd.CustId = " & CStr(SelectedCustId)
                        custName = CustBros.BrosNam.Text
                    End If
            End Select

            ' Set before ShowReport so that the company fill adds the issue date, its Hijri form
            ' and the customer name to the report header.
            FrmRepV.ComTA.SelectCommand.CommandText = "SELECT '" & Now.ToString(DateFmt) & "'as EsdarDat ,'" & ToHijri(Now, DateFmt) & "'  as EsdarHjr, '" & Replace(custName, "'", "''") & "' as BrosNam, Vat FROM Company WHERE Vat = " & CStr(WorkYear)
            query = "SELECT * FROM Billd WHERE ( Billd.IsConnect = 1 ) " & custFilter & " AND ( Billd.BlockType = '" & SqlLiteral(reportKind) & "' ) " & custCond & " AND Billd.Vat = " & CStr(WorkYear)
            ShowReport("Customer Bills", CStr(0), "Dofat", "CustBills.rdlc", query, FrmRepV.AqareDS.Dofat, "PrintActiev", True, "", Nothing)

        Catch ee As Exception    'operation aborted 
            ShowReportError(ee.Message)
        End Try

    End Sub

    ''' <summary>
    ''' After the user picks a customer, loads that customer's Mlak rows into the Amaer table and
    ''' prints the apartments, rooms or shops report for SelectedCustId. Any other kind stops after
    ''' the Amaer fill, and a cancelled pick does nothing.
    ''' </summary>
    Public Sub PrintCustomerProperties(reportKind As String)

        Try

            ShowBrowse("Select CustId,CustName,CustAdress,CustTyp From Customers Where vat = " & CStr(WorkYear), "CustName", "Customers")
            If CustBros.DialogResult = DialogResult.OK Then
                FrmRepV.ReportTA.SelectCommand.CommandText = "Select * From Mlak WHERE CustId = " & CStr(SelectedCustId)
                FrmRepV.AqareDS.Amaer.Rows.Clear()
                FrmRepV.ReportTA.SelectCommand.Connection = Conn
                FrmRepV.ReportTA.Fill(FrmRepV.AqareDS.Amaer)


                Select Case reportKind
                    Case "Shaqaqe"
                        FrmRepV.ComTA.SelectCommand.CommandText = "SELECT '" & Now.ToString(DateFmt) & "'as EsdarDat ,'" & ToHijri(Now, DateFmt) & "' as EsdarHjr, 'Apartments' as RepTitle, Vat FROM Company WHERE Vat = " & CStr(WorkYear)
                        ShowReport("Apartments", CStr(SelectedCustId), "Shaqaqe", "Shaqaqe.rdlc", "Select * From Shaqaqe Where CustId = " & CStr(SelectedCustId), FrmRepV.AqareDS.Shaqaqe, "PrintActiev", True, "", Nothing)

                    Case "Room"
                        FrmRepV.ComTA.SelectCommand.CommandText = "SELECT '" & Now.ToString(DateFmt) & "'as EsdarDat ,'" & ToHijri(Now, DateFmt) & "' as EsdarHjr, 'Rooms' as RepTitle, Vat FROM Company WHERE Vat = " & CStr(WorkYear)
                        ShowReport("Rooms", CStr(SelectedCustId), "Room", "Room.rdlc", "Select * From Room Where CustId = " & CStr(SelectedCustId), FrmRepV.AqareDS.Room, "PrintActiev", True, "", Nothing)

                    Case "Mahal"
                        FrmRepV.ComTA.SelectCommand.CommandText = "SELECT '" & Now.ToString(DateFmt) & "'as EsdarDat ,'" & ToHijri(Now, DateFmt) & "' as EsdarHjr, 'Shops' as RepTitle, Vat FROM Company WHERE Vat = " & CStr(WorkYear)
                        ShowReport("Shops", CStr(SelectedCustId), "Mahal", "Mahal.rdlc", "Select * From Mahal Where CustId = " & CStr(SelectedCustId), FrmRepV.AqareDS.Mahal, "PrintActiev", True, "", Nothing)

                End Select

            End If
        Catch ee As Exception    'operation aborted 
            ShowReportError(ee.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Builds one receipt voucher from the rows selected in grid. Each row becomes a HrktSndoq row
    ''' in a new ZenmeRixDataSet, and the amounts are summed into SumTotal and SumVat for the QR
    ''' code. Seller and customer details are then looked up, and the vrCuzn0 report is shown with
    ''' those rows merged in. With readFromGrid, the customer, owner, clerk and bill numbers come
    ''' from the rows instead of the arguments.
    ''' </summary>
    Public Sub PrintSelectedReceipts(grid As DataGridView, billClerId As String, billNo As String, custId As Integer, ownerName As String, readFromGrid As Boolean)

        Dim dataText As String, guarantorNo As String
        Dim assarId As String, detailsTitle As String, hafza As String, cashType As String, mohfza As String, firstName As String
        Dim detailsText As String, custName As String, unused1 As String, unused2 As String, amountWords As String, officeName As String
        Dim lawh As String, nsbBrawz As String, custAddress As String, custVat As String, custCr As String
        Dim sellerName As String, sellerVat As String, sellerCr As String, ltefe As String, ttnz As String, wkl As String, qqh As String, sellerAddress As String
        Dim receiptData As ZenmeRixDataSet
        Dim receiptSource As BindingSource
        Dim totalCash As Double
        Dim counter As Integer, isRefund As Integer
        Dim custRow As DataRow, sellerRow As DataRow
        Dim custTable As DataTable, sellerTable As DataTable

        Try
            ' Text fields not filled below stay empty and reach the report header as empty
            ' columns.
            detailsText = ""
            custName = ""
            unused1 = ""
            unused2 = ""
            amountWords = ""
            officeName = ""
            lawh = ""
            nsbBrawz = ""
            custAddress = ""
            custVat = ""
            custCr = ""
            sellerName = ""
            sellerVat = ""
            sellerCr = ""
            ltefe = ""
            ttnz = ""
            wkl = ""
            qqh = ""
            sellerAddress = ""
            Dim emptyText As String = ""
            receiptData = New ZenmeRixDataSet
            firstName = ""
            receiptSource = New BindingSource
            receiptSource.DataSource = receiptData
            receiptSource.DataMember = "HrktSndoq"
            totalCash = 0
            counter = 0
            ' The module totals are reset here because ShowReport reads them for the QR code.
            SumTotal = 0
            SumVat = 0

            For Each row As DataGridViewRow In grid.SelectedRows
                receiptSource.AddNew()

                If readFromGrid = True Then

                    ' With readFromGrid, the first selected row sets the customer, and a row with
                    ' another customer name stops the whole voucher before anything is shown.
                    If firstName = "" Then
                        custId = CInt(row.Cells("CustId").Value.ToString)
                        firstName = row.Cells("CustName").Value.ToString
                        ownerName = row.Cells("MalkName").Value.ToString
                    Else
                        If firstName <> row.Cells("CustName").Value.ToString Then
                            ShowMessage("Different Name in Selected Rows ", False, False, My.Resources.MsgInfo, Color.Blue)
                            Exit Sub
                        End If
                    End If
                    billClerId = row.Cells("BillClerId").Value.ToString
                    billNo = row.Cells("BillNo").Value.ToString

                End If


                ' Only the last row's guarantor number survives the loop; it is used when no
                ' details title is set.
                guarantorNo = CStr(ToInt(row.Cells("Kafel_ELRKM").Value.ToString, 0))
                totalCash += ToDbl(row.Cells("CashMDino").Value.ToString)
                ' Each row's CashMDino, CustDbt and SumDebt go to CustValu, CustValuFal and
                ' CustValuR. CashMDino is also added to the voucher total and to SumTotal, and
                ' CustDbt to SumVat.
                receiptSource.Current("CustValu") = ToDbl(row.Cells("CashMDino").Value.ToString)
                receiptSource.Current("CustValuFal") = ToDbl(row.Cells("CustDbt").Value.ToString)
                receiptSource.Current("CustValuR") = ToDbl(row.Cells("SumDebt").Value.ToString)

                SumTotal += ToDbl(row.Cells("CashMDino").Value.ToString)
                SumVat += ToDbl(row.Cells("CustDbt").Value.ToString)

                assarId = row.Cells("AssarId").Value.ToString
                hafza = row.Cells("ElHafza").Value.ToString
                cashType = row.Cells("CashType").Value.ToString
                mohfza = row.Cells("EsarMohfza").Value.ToString

                ' A CashType of "False" marks a refund and gets the refund wording; any other
                ' value, including empty, counts as a payment.
                If cashType = "False" Then
                    isRefund = 1
                Else
                    isRefund = 0
                End If

                If isRefund = 0 Then dataText = "Payment " & assarId & " Ref: " & billClerId & " " & hafza & " " & cashType & " No: " & billNo
                If isRefund = 1 Then dataText = mohfza & " Refund Ref: " & billClerId & " No: " & billNo

                receiptSource.Current("DataAll") = dataText

            Next

            receiptSource.EndEdit()

            ' With no selected rows the loop adds nothing, and the user is told.
            If receiptSource.Count < 1 Then

                ShowMessage("No Selected Rows", False, False, My.Resources.MsgInfo, Color.Blue)
                Exit Sub
            End If

            ' NumToWords writes the total in words as riyals and halalas.
            amountWords = NumToWords(ToDbl(CStr(totalCash)))

            officeName = AppIni.GetString("AqarSetings", "OfficNam", "")

            detailsTitle = Trim(AppIni.GetString("AqarSetings", "DatailesTit", ""))
            If detailsTitle.Length < 1 Then
                detailsText = guarantorNo
            Else
                detailsText = detailsTitle
            End If

            custTable = New DataTable
            sellerTable = New DataTable

            ' Seller data is found by the owner's name; the seller's name and VAT number also
            ' become QrSellerName and QrVatNo.
            sellerTable = MainAqar.BillQ1.RunQuery("Select * From Customers Where MalkName = '" & SqlLiteral(ownerName) & "'", False)

            If Not (sellerTable.Rows.Count < 1) Then

                sellerRow = sellerTable.Rows(0)
                sellerName = sellerRow("MalkName").ToString
                QrSellerName = sellerName
                sellerVat = sellerRow("VatRqm").ToString
                sellerCr = Trim(sellerRow("CrNo").ToString)
                QrVatNo = sellerVat
                Dim sellerParts As New List(Of String)
                ' Address, street and city are joined with ", ", and blank parts are left out.
                Dim sellerPart As String = sellerRow("CustAdress").ToString.Trim
                If sellerPart <> "" Then sellerParts.Add(sellerPart)
                sellerPart = sellerRow("Street").ToString.Trim
                If sellerPart <> "" Then sellerParts.Add(sellerPart)
                sellerPart = sellerRow("City").ToString.Trim
                If sellerPart <> "" Then sellerParts.Add(sellerPart)
                sellerAddress = String.Join(", ", sellerParts)

            End If

            custTable = MainAqar.BillQ2.RunQuery("Select * From Customers Where CustId = " & CStr(ToInt(custId, 0)), False)

            If Not (custTable.Rows.Count < 1) Then

                custRow = custTable.Rows(0)
                custName = custRow("CustName").ToString
                custVat = custRow("VatRqm").ToString
                custCr = Trim(custRow("CrNo").ToString)
                Dim custParts As New List(Of String)
                Dim custPart As String = custRow("CustAdress").ToString.Trim
                If custPart <> "" Then custParts.Add(custPart)
                custPart = custRow("Street").ToString.Trim
                If custPart <> "" Then custParts.Add(custPart)
                custPart = custRow("City").ToString.Trim
                If custPart <> "" Then custParts.Add(custPart)
                custAddress = String.Join(", ", custParts)

            End If

            ' One timestamp in yyyy-MM-ddTHH:mm:ss form goes both into the header's EsdarDat
            ' column and into the QR code.
            QrDateTime = Now.ToString("yyyy-MM-ddTHH:mm:ss")

            ' Every text value goes through SqlLiteral because it is placed inside a quoted
            ' literal of this SELECT.
            FrmRepV.ComTA.SelectCommand.CommandText = "SELECT DISTINCT '" & QrDateTime & "'as EsdarDat ,'" & ToHijri(Now, DateFmt) & "' as EsdarHjr, '" & SqlLiteral(detailsText) & "' as DatailesTit, '" & SqlLiteral(custName) & "' as BrosNam, " & CStr(CountValue) & " as MlakCount, " & CStr(CountValue) & " as OlADCount, '" & SqlLiteral(amountWords) & "' as mblgHruf, '" & SqlLiteral(officeName) & "' as KateelOfs, '" & SqlLiteral(lawh) & "' as Lawh, '" & SqlLiteral(nsbBrawz) & "' as NsbBrawz, '" & SqlLiteral(custAddress) & "' as CustAddress, '" & SqlLiteral(custVat) & "' as CustVat, '" & SqlLiteral(custCr) & "' as CustCr, '" & SqlLiteral(sellerName) & "' as SellerName, '" & SqlLiteral(sellerVat) & "' as SellerVat, '" & SqlLiteral(sellerCr) & "' as SellerCr, '" & SqlLiteral(ltefe) & "' as Ltefe, '" & SqlLiteral(ttnz) & "' as Ttnz, '" & SqlLiteral(wkl) & "' as Wkl, '" & SqlLiteral(qqh) & "' as QQH, '" & SqlLiteral(sellerAddress) & "' as SellerAddress, Vat FROM Company WHERE Vat = " & CStr(WorkYear)

            ' The query is empty because the rows come from receiptData's table, which ShowReport
            ' merges in.
            ShowReport("Receipt Voucher", CStr(0), "HrktSndoq", "vrCuzn0.rdlc", "", FrmRepV.AqareDS.HrktSndoq, "PrintActiev", False, "", receiptData.HrktSndoq)

        Catch ee As Exception    'operation aborted 

            MsgBox(ee.Message, MsgBoxStyle.Information + vbMsgBoxRight, MainAqar.Text)

        End Try
    End Sub
    ''' <summary>
    ''' Turns one Ejar contract into a new Billd row with the next document number, links the
    ''' contract to that bill and, if the user answered OK to the opening prompt, prints the
    ''' receipt. Results and errors are left in LastResult.
    ''' </summary>
    Public Sub CreateContractBill(contractId As Integer, billComment As String)

        Dim contract As DataTable
        Dim adapter As OleDbDataAdapter
        Dim query As Object
        Dim billId As Object
        Dim dataText As Object

        Try

            contract = New DataTable
            adapter = New OleDbDataAdapter
            LastResult = ""
            ' The prompt is shown before anything is written, but its answer is read only after
            ' both writes. The bill is therefore created whatever the user chose, and the answer
            ' decides printing alone.
            ShowMessage("Final Ejar Contract #  " & vbCrLf, False, True, My.Resources.MsgInfo, Color.Blue)


            adapter.SelectCommand = New OleDbCommand("Select * From Ejar Where AutoId = " & CStr(contractId), Conn)

            adapter.Fill(contract)

            Dim isRefund As Integer
            ' The newest bill of the work year, by T_Id, gives the number to continue from.
            Dim lastNo As String = MainAqar.BillQ1.TxtFn("Select TOP 1 BillNo From Billd Where Vat = " & CStr(WorkYear) & " ORDER BY T_Id DESC", False)
            Dim docNoLiteral As String

            ' A number with no digits, or whose digits make 0, gets "1" appended: "INV-" gives
            ' "INV-1". Otherwise the digits are replaced by the next value: "INV-41" gives
            ' "INV-42" and "A007" gives "A008".
            If ToInt(ExtractNumber(lastNo), 0) = 0 Then
                NextDocNo = lastNo & "1"
            Else
                NextDocNo = Replace(lastNo, ExtractNumber(lastNo), CStr(ToInt(ExtractNumber(lastNo), 0) + 1))
            End If
            docNoLiteral = SqlLiteral(NextDocNo)

            If contract.Rows.Count > 0 Then


                ' Uses the same payment and refund wording as PrintSelectedReceipts, chosen by
                ' CashType "False".
                If contract.Rows(0)("CashType").ToString = "False" Then
                    isRefund = 1
                Else
                    isRefund = 0
                End If

                If isRefund = 0 Then dataText = "Payment " & contract.Rows(0)("AssarId").ToString & " Ref: " & contract.Rows(0)("BillClerId").ToString & " " & contract.Rows(0)("ElHafza").ToString & " " & contract.Rows(0)("CashType").ToString & " No: " & contract.Rows(0)("BillNo").ToString
                If isRefund = 1 Then dataText = contract.Rows(0)("EsarMohfza").ToString & " Refund Ref: " & contract.Rows(0)("BillClerId").ToString & " No: " & contract.Rows(0)("BillNo").ToString

                ' The Block column gets the contract's Block text followed by its AqarID, while
                ' BlockRef keeps the Block text alone. KafelId and KafelNo both take Kafel_ELRKM,
                ' and VatValue goes to CustDbt.
                query = "INSERT INTO Billd (Vat, BranchId, BillNo, BillDat, BillTime, Comment, CustId, AqarID, Block, AmelNam, BillClerId, AmelId, KafelId, KafelNo, Cash, CustDbt, DataAll, BillNoRef, AssarId, BlockRef) VALUES ( " & CStr(WorkYear) & "," & CStr(BranchId) & " , '" & docNoLiteral & "', " & FormatDate(Now.ToString(DateFmt), "MM/dd/yyyy") & " , '" & SqlLiteral(Now.ToString(DateFmt)) & "' , '" & SqlLiteral(billComment) & "', " & CStr(ToInt(contract.Rows(0)("CustId").ToString, 0)) & "," & CStr(ToInt(contract.Rows(0)("AqarID").ToString, 0)) & " , '" & SqlLiteral(contract.Rows(0)("Block").ToString) & CStr(ToInt(contract.Rows(0)("AqarID").ToString, 0)) & "',  '" & SqlLiteral(contract.Rows(0)("AmelNam").ToString) & "', '" & SqlLiteral(contract.Rows(0)("BillClerId").ToString) & "', " & CStr(ToInt(contract.Rows(0)("AmelId").ToString, 0)) & "," & CStr(ToInt(contract.Rows(0)("Kafel_ELRKM").ToString, 0)) & ", " & CStr(ToInt(contract.Rows(0)("Kafel_ELRKM").ToString, 0)) & ",  " & CStr(ToDbl(contract.Rows(0)("CashMDino").ToString)) & " , " & CStr(ToDbl(contract.Rows(0)("VatValue").ToString)) & " , '" & SqlLiteral(CStr(dataText)) & "', '" & SqlLiteral(contract.Rows(0)("BillNo").ToString) & "', " & ToInt(contract.Rows(0)("AssarId").ToString, 0) & ", '" & SqlLiteral(contract.Rows(0)("Block").ToString) & "' )"

                LastResult = MainAqar.BillQ1.RunDml(query, False)

                If LastResult = "Record(s) Updated" Then

                    ' The new bill's T_Id is looked up by work year and the new number, then
                    ' written together with that number into the contract.
                    billId = MainAqar.BillQ1.IntFn("SELECT TOP 1 T_Id FROM Billd WHERE Vat = " & CStr(WorkYear) & " AND BillNo = '" & docNoLiteral & "'", False)

                    LastResult = MainAqar.BillQ1.RunDml("UPDATE Ejar SET BillId = " & billId & ", BillNo = '" & docNoLiteral & "' WHERE AutoId = " & contractId, False)

                End If

                ' The module totals take the contract's amount and VAT only after both writes
                ' report success.
                If LastResult = "Record(s) Updated" Then

                    SumTotal = ToDbl(contract.Rows(0)("CashMDino").ToString)
                    SumVat = ToDbl(contract.Rows(0)("VatValue").ToString)


                    If DialogMsg.DialogResult = DialogResult.OK Then

                        Dim extraColumn As String = ""
                        FrmRepV.ComTA.SelectCommand.CommandText = "SELECT * From ConvDownloade Where Vat = " & CStr(WorkYear)

                        ' A nonzero DsplyEsOfono adds the EjarNom column as EjarNomShow.
                        If AppIni.GetInteger("AqarSetings", "DsplyEsOfono", 0) = 0 Then
                            extraColumn = ""
                        Else
                            extraColumn = ", Billd.EjarNom AS EjarNomShow"

                        End If

                        ' ToInt rounds the amount to whole riyals before it is written in words,
                        ' so the words carry no halalas.
                        query = "SELECT Billd.* " & extraColumn & ", '" & SqlLiteral(contract.Rows(0)("BillClerId").ToString) & "' AS ClerId, '" & SqlLiteral(NumToWords(ToInt(contract.Rows(0)("CashMDino").ToString, 0))) & "' AS mblgHruf FROM Billd WHERE T_Id = " & billId

                        ' A nonzero SmallPaper setting in KabdPrint picks the A5 layout.
                        If AppIni.GetInteger("KabdPrint", "SmallPaper", 0) = 0 Then
                            ShowReport("Contract Receipt", NextDocNo, "Snd_Kabd", "SndKabd.rdlc", query, FrmRepV.AqareDS.Snd_Kabd, "KabdPrint", False, "", Nothing)
                        Else
                            ShowReport("Contract Receipt", NextDocNo, "Snd_Kabd", "SndKabdA5.rdlc", query, FrmRepV.AqareDS.Snd_Kabd, "KabdPrint", False, "", Nothing)
                        End If

                    End If

                End If


            End If


        Catch ee As Exception    'operation aborted 
            LastResult = ee.Message
        End Try

    End Sub
    ''' <summary>
    ''' Returns True when the SMS settings were incomplete and the settings dialog was shown, and
    ''' False when the trimmed SmsServerType has at least two characters.
    ''' </summary>
    Public Function CheckSmsSettings() As Boolean
        Dim showSettings = False

        If Trim(SmsServerType).Length < 2 Then

            ShowMessage("SMS Settings are not Complete, Please Set Them " & vbCrLf, False, False, My.Resources.MsgInfo, Color.Blue)
            APPSMS.ShowDialog()
            showSettings = True

        End If
        Return showSettings

    End Function
    ''' <summary>
    ''' Replaces AutoCompleteList with the first column of every row of query, read as a string. On
    ''' Error Resume Next passes over failing steps, so a row that can't be read as a string adds
    ''' nothing.
    ''' </summary>
    Public Sub LoadAutoComplete(query As String)

        Dim command As OleDb.OleDbCommand
        Dim reader As OleDb.OleDbDataReader

        On Error Resume Next

        command = New OleDb.OleDbCommand(query, Conn)

        Conn.Open()
        reader = command.ExecuteReader()
        AutoCompleteList = New AutoCompleteStringCollection
        While reader.Read
            AutoCompleteList.Add(reader.GetString(0))
        End While
        ' Closing the connection also closes the reader left open above.
        Conn.Close()


    End Sub

    ''' <summary>Keeps the install's numbers the vendor's server sent back.</summary>
    Public Sub SetServerInfo(lastId As String, prog As String)
        AppIni.WriteString("Setting", "LastId", lastId)
        AppIni.WriteString("Setting", "Prog", prog)
    End Sub

    ''' <summary>Runs a statement and reports it: the given text on success, the engine's error otherwise.</summary>
    Public Sub ExecuteSaved(query As String, successText As String, messageKind As Integer)
        Dim result As String = New ClssQyery().RunDml(query, False)
        If result = "Record(s) Updated" Then
            ShowMessage(successText, False, False, My.Resources.MsgInfo, Color.Blue)
        Else
            ShowReportError(result)
        End If
    End Sub

    ''' <summary>Lists the units of one type (AqarTyp) in the browse window.</summary>
    Public Sub OpenUnits(unitType As Integer)
        ' The unit type number is also used as the window's title.
        ShowBrowse("Select * From Aqar Where AqarTyp = '" & CStr(unitType) & "'", "Aqar", CStr(unitType))
    End Sub

    ''' <summary>Shows a query's rows as a read-only table under the given title.</summary>
    Public Sub OpenReport(query As String, title As String)
        Try
            Dim rows As New DataTable
            Using adapter As New OleDbDataAdapter(query, Conn)
                adapter.Fill(rows)
            End Using
            ' The viewer is built in code, laid out right to left and shown without waiting; its
            ' grid is read-only and has no new-row line.
            Dim viewer As New Form With {.Text = If(title = "", MainAqar.Text, title), .Size = New Size(800, 500), .StartPosition = FormStartPosition.CenterScreen, .RightToLeft = RightToLeft.Yes, .RightToLeftLayout = True}
            viewer.Controls.Add(New DataGridView With {.Dock = DockStyle.Fill, .DataSource = rows, .ReadOnly = True, .AllowUserToAddRows = False})
            viewer.Show()
        Catch ee As Exception
            ShowReportError(ee.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Hashes the UTF-8 bytes of text followed by salt with MD5 and writes the 16 bytes as 32
    ''' lowercase hex digits with no separators.
    ''' </summary>
    Public Function GMD5(text As String, Optional salt As String = "") As String
        Using hasher As MD5 = MD5.Create()
            Dim hash As Byte() = hasher.ComputeHash(Encoding.UTF8.GetBytes(text & salt))
            Return BitConverter.ToString(hash).Replace("-", "").ToLowerInvariant()
        End Using
    End Function

    ''' <summary>An amount in Arabic words, riyals and halalas, e.g. 115.5 gives "مائة وخمسة عشر ريال و خمسون هللة".</summary>
    Public Function NumToWords(value As Double) As String
        ' Only the absolute value is spelled out, so a negative amount reads like its positive
        ' one.
        Dim riyals As Long = CLng(Math.Floor(Math.Abs(value)))
        ' Halalas are rounded to a whole number. When that reaches 100, as for 2.999, it carries
        ' into the riyals, giving 3 riyals and no halalas.
        Dim halalas As Integer = CInt(Math.Round((Math.Abs(value) - riyals) * 100))
        If halalas = 100 Then riyals += 1 : halalas = 0
        ' A zero riyal part still prints the word for zero, while zero halalas print nothing.
        Dim words As String = If(riyals = 0, "صفر", WholeWords(riyals)) & " ريال"
        If halalas > 0 Then words &= " و " & WholeWords(halalas) & " هللة"
        Return words
    End Function

    ''' <summary>
    ''' Splits the number into groups of three digits from the right and words each group with its
    ''' scale. A group of one takes the bare scale word, two takes the dual word, 3 to 10 take the
    ''' plural word, and larger groups take the singular word after the number. The parts go most
    ''' significant first, joined with " و".
    ''' </summary>
    Private Function WholeWords(number As Long) As String
        Dim scales As String() = {"", "ألف", "مليون", "مليار"}
        Dim dualScales As String() = {"", "ألفان", "مليونان", "ملياران"}
        Dim pluralScales As String() = {"", "آلاف", "ملايين", "مليارات"}
        Dim parts As New List(Of String)
        Dim scale As Integer = 0
        ' Only four scales exist, so groups from a trillion up are dropped; 1000000000001 yields
        ' only the word for one.
        While number > 0 AndAlso scale < scales.Length
            ' Zero groups add nothing, so 1005 gives only the thousand word and the word for five.
            Dim group As Integer = CInt(number Mod 1000)
            If group > 0 Then
                Dim text As String
                If scale = 0 Then
                    text = HundredsWords(group)
                ElseIf group = 1 Then
                    text = scales(scale)
                ElseIf group = 2 Then
                    text = dualScales(scale)
                ElseIf group <= 10 Then
                    text = HundredsWords(group) & " " & pluralScales(scale)
                Else
                    text = HundredsWords(group) & " " & scales(scale)
                End If
                parts.Insert(0, text)
            End If
            number \= 1000
            scale += 1
        End While
        Return String.Join(" و", parts)
    End Function

    ''' <summary>
    ''' Words a number from 1 to 999: first the hundreds word, then either 1 to 19 from the ones
    ''' table or, for 20 and up, the unit before the tens as Arabic reads them. For example, 125
    ''' gives hundred, five and twenty joined with " و"; 0 gives "".
    ''' </summary>
    Private Function HundredsWords(number As Integer) As String
        Dim ones As String() = {"", "واحد", "اثنان", "ثلاثة", "أربعة", "خمسة", "ستة", "سبعة", "ثمانية", "تسعة", "عشرة", "أحد عشر", "اثنا عشر", "ثلاثة عشر", "أربعة عشر", "خمسة عشر", "ستة عشر", "سبعة عشر", "ثمانية عشر", "تسعة عشر"}
        Dim tens As String() = {"", "", "عشرون", "ثلاثون", "أربعون", "خمسون", "ستون", "سبعون", "ثمانون", "تسعون"}
        Dim hundreds As String() = {"", "مائة", "مائتان", "ثلاثمائة", "أربعمائة", "خمسمائة", "ستمائة", "سبعمائة", "ثمانمائة", "تسعمائة"}
        Dim parts As New List(Of String)
        If number >= 100 Then parts.Add(hundreds(number \ 100))
        Dim rest As Integer = number Mod 100
        If rest > 0 AndAlso rest < 20 Then
            parts.Add(ones(rest))
        ElseIf rest >= 20 Then
            parts.Add(If(rest Mod 10 > 0, ones(rest Mod 10) & " و" & tens(rest \ 10), tens(rest \ 10)))
        End If
        Return String.Join(" و", parts)
    End Function

    Public IsSending As Boolean '====== AppEmil: a send is running (set while its wait dialog sends)

    Public FormName As String = "" '====== name a form was opened under (with FormSize, FormLocation, FormStartPos)
    Public AlbumPath As String = "" '====== album folder, set when the options are saved
    Public LangNo As Integer '====== number of the current language, part of some ini keys

    Public DelName As String = "" '====== name of the record DeleteRecord removed

    ' Deletes a due instalment (DofatTahsel) by its id. LastResult stays empty when it succeeds, else holds the error.
    Public Sub DeleteRecord(id As Integer, name As String)
        Try
            ' The id goes in as an OleDb parameter. OleDb matches parameters by position, so the
            ' parameter's name doesn't matter.
            Using cmd As New OleDbCommand("DELETE FROM DofatTahsel WHERE ID = ?", Conn)
                cmd.Parameters.AddWithValue("@ID", id)
                ' The connection is opened only if it isn't open already, but Finally closes it in
                ' every case, including when the caller had it open.
                If Conn.State <> ConnectionState.Open Then Conn.Open()
                cmd.ExecuteNonQuery()
            End Using
            LastResult = ""
            DelName = name
        Catch ex As Exception
            LastResult = "Error" & ex.Message
        Finally
            Conn.Close()
        End Try
    End Sub
    '====== account statement MnThsel's BasAcc works out, for the statement control (StatMent) that shows it
    Public BalanceStr, DebitStr, DebitLbl, NetStr, CreditStr, CreditLbl, DiscountStr, DiscountLbl, Note1Str, Note2Str, Note3Str As String
    ''' <summary>
    ''' All seven are String, typed by the As at the end of the line.
    ''' </summary>
    Public MnttStr, EplayDatds, KashfDatde, FrmSndsThsel, MalkNameVal, AqrTypVal, AqarNameVal As String
    ''' <summary>
    ''' In Visual Basic each As covers the names before it back to the previous As, so DiscountVal
    ''' and NetVal are Double and the four id fields are Integer.
    ''' </summary>
    Public DiscountVal, NetVal As Double, MalkIdVal, MlkNoVal, AqarIdVal, AqrNoVal As Integer

End Module
