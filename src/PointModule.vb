''' <summary>
''' Globals, record layouts and small helpers shared by every form of the till. Each record is a
''' fixed-length structure so it can be read and written whole with FileGet and FilePut.
''' </summary>
Public Module PointModule

#Region " Record lengths "
    ''' <summary>
    ''' A posLineType is 5+6+8+6+15+45+1+10+4+5×10+1 = 151 characters, and posBotType holds 80 of
    ''' them: 80 × 151 = 12080.
    ''' </summary>
    Public Const posbotln As Integer = 12080   ' 80 sale lines of 151
    ''' <summary>
    ''' Matches posTopType: 179 characters up to year0, plus 6 × 12 for the totals, 10 for points0,
    ''' 45 for chequeNo0 and 8 × 12 for the payments. That gives 179 + 72 + 10 + 45 + 96 = 402.
    ''' </summary>
    Public Const postopln As Integer = 402
    Public Const custln As Integer = 512
    ''' <summary>
    ''' Matches utilType: 3 + 1 + 5 × 40 names + 5 × 100 paths + 20 + 1 = 725.
    ''' </summary>
    Public Const utln As Integer = 725
    ''' <summary>
    ''' Matches hotkeyType: 20 + 1 + 1 + 20 + ten one-character flags = 52.
    ''' </summary>
    Public Const hotln As Integer = 52
    ''' <summary>
    ''' Matches userType: 2 + 14 = 16.
    ''' </summary>
    Public Const Userln As Integer = 16
    Public Const catln As Integer = 30
    Public Const IvTopLn As Integer = 448
    ''' <summary>
    ''' With ivbot2ln's 60 lines, an invoice holds 20 + 60 = 80 lines, the same count as a sale in
    ''' posBotType.
    ''' </summary>
    Public Const ivbot1ln As Integer = 3020    ' 20 invoice lines of 151
    Public Const ivbot2ln As Integer = 9060    ' 60 invoice lines of 151
    ''' <summary>
    ''' The same length as ivSetupType's single 26-character field.
    ''' </summary>
    Public Const compsetupln As Integer = 26
    Public Const posCompSetupln As Integer = 256
    ''' <summary>
    ''' Matches pinSetupType: 6 + 2 + 6 + 6 = 20.
    ''' </summary>
    Public Const pinsetupln As Integer = 20
    Public Const headln As Integer = 60
#End Region

#Region " Record layouts "
    ' One line of a sale; invoices keep their lines in the same layout.
    Public Structure posLineType
        ''' <summary>
        ''' Every field is a VBFixedString, so FileGet and FilePut handle it at exactly its width.
        ''' Numbers are kept as text and read back with Val, as PrnLineUsed does with Qty0 and
        ''' Sell0.
        ''' </summary>
        <VBFixedString(5)> Public recordNum0 As String
        <VBFixedString(6)> Public linkQty0 As String
        <VBFixedString(8)> Public FileName0 As String
        <VBFixedString(6)> Public Qty0 As String
        <VBFixedString(15)> Public partnum0 As String
        <VBFixedString(45)> Public partname0 As String
        <VBFixedString(1)> Public Points0 As String
        <VBFixedString(10)> Public cost0 As String
        <VBFixedString(4)> Public tax0 As String
        <VBFixedString(10)> Public Sell0 As String
        <VBFixedString(10)> Public Retail0 As String
        <VBFixedString(10)> Public Bulk0 As String
        <VBFixedString(10)> Public Trade0 As String
        <VBFixedString(10)> Public Wholesale0 As String
        <VBFixedString(1)> Public TaxBeforMarkup0 As String
    End Structure

    Public Structure posBotType
        ''' <summary>
        ''' VBFixedArray(79) is an upper bound, so there are 80 lines. The attribute only gives
        ''' FileGet and FilePut the count; the array field stays Nothing until an array is assigned
        ''' to it.
        ''' </summary>
        <VBFixedArray(79)> Public posItem0() As posLineType
    End Structure

    Public Structure posTopType
        <VBFixedString(8)> Public invoiceNo0 As String
        <VBFixedString(1)> Public loadedInv0 As String
        <VBFixedString(1)> Public Stat0 As String
        <VBFixedString(20)> Public orderNo0 As String
        <VBFixedString(5)> Public actnum0 As String
        <VBFixedString(40)> Public Name0 As String
        <VBFixedString(40)> Public add0 As String
        <VBFixedString(30)> Public city0 As String
        <VBFixedString(8)> Public post0 As String
        <VBFixedString(14)> Public ph0 As String
        <VBFixedString(1)> Public rate0 As String
        <VBFixedString(1)> Public taxempt0 As String
        <VBFixedString(2)> Public Staff0 As String
        ''' <summary>
        ''' Widths 2, 2 and 4 match loaddate's "dd", "MM" and "yyyy" formats, and PrnInvDate reads
        ''' the same three fields of an invoice head.
        ''' </summary>
        <VBFixedString(2)> Public day0 As String
        <VBFixedString(2)> Public month0 As String
        <VBFixedString(4)> Public year0 As String
        <VBFixedString(12)> Public total0 As String
        <VBFixedString(12)> Public tottax0 As String
        <VBFixedString(12)> Public cost0 As String
        <VBFixedString(12)> Public cashout0 As String
        <VBFixedString(12)> Public partpaid0 As String
        <VBFixedString(12)> Public tended0 As String
        <VBFixedString(10)> Public points0 As String
        <VBFixedString(45)> Public chequeNo0 As String
        <VBFixedString(12)> Public cash0 As String
        <VBFixedString(12)> Public Cheque0 As String
        <VBFixedString(12)> Public card10 As String
        <VBFixedString(12)> Public card20 As String
        <VBFixedString(12)> Public card30 As String
        <VBFixedString(12)> Public card40 As String
        <VBFixedString(12)> Public card50 As String
        <VBFixedString(12)> Public eftpos0 As String
    End Structure

    ' The head of an invoice in <book>invtop.iv4; its record number is the invoice number.
    Public Structure invTopType
        ''' <summary>
        ''' Mostly the fields of posTopType, but Stat0 comes first, loadedInv0 is absent, and
        ''' PaymentType0 sits where chequeNo0 is. Page2recnum0 is added at the end. A sale head
        ''' therefore cannot be copied into an invoice head as one block, only field by field.
        ''' </summary>
        <VBFixedString(1)> Public Stat0 As String
        <VBFixedString(8)> Public invoiceNo0 As String
        <VBFixedString(20)> Public order0 As String
        <VBFixedString(5)> Public Actnum0 As String
        <VBFixedString(40)> Public name0 As String
        <VBFixedString(40)> Public add0 As String
        <VBFixedString(30)> Public city0 As String
        <VBFixedString(8)> Public post0 As String
        <VBFixedString(14)> Public ph0 As String
        <VBFixedString(1)> Public rate0 As String
        <VBFixedString(1)> Public taxempt0 As String
        <VBFixedString(2)> Public Staff0 As String
        <VBFixedString(2)> Public day0 As String
        <VBFixedString(2)> Public month0 As String
        <VBFixedString(4)> Public year0 As String
        <VBFixedString(12)> Public invTotal0 As String
        <VBFixedString(12)> Public invtaxtot0 As String
        <VBFixedString(12)> Public cost0 As String
        <VBFixedString(12)> Public cashout0 As String
        <VBFixedString(12)> Public PartPaid0 As String
        <VBFixedString(12)> Public tended0 As String
        <VBFixedString(10)> Public pointBAL0 As String
        <VBFixedString(45)> Public PaymentType0 As String
        <VBFixedString(12)> Public cash0 As String
        <VBFixedString(12)> Public Cheque0 As String
        <VBFixedString(12)> Public card10 As String
        <VBFixedString(12)> Public card20 As String
        <VBFixedString(12)> Public card30 As String
        <VBFixedString(12)> Public card40 As String
        <VBFixedString(12)> Public card50 As String
        <VBFixedString(12)> Public eftpos0 As String
        ''' <summary>
        ''' Five characters, so the second-page record number kept here can be at most 99999.
        ''' </summary>
        <VBFixedString(5)> Public Page2recnum0 As String
    End Structure

    ' Lines 1 to 20 of an invoice, kept at the invoice number in <book>invbot1.iv4.
    Public Structure invBot1Type
        ''' <summary>
        ''' Upper bound 19 gives 20 lines, each a 151-character posLineType.
        ''' </summary>
        <VBFixedArray(19)> Public line0() As posLineType
    End Structure

    ' Lines 21 to 80, kept in <book>invbot2.iv4 at the invoice's Page2recnum0.
    Public Structure invBot2Type
        ''' <summary>
        ''' Upper bound 59 gives 60 lines.
        ''' </summary>
        <VBFixedArray(59)> Public line0() As posLineType
    End Structure

    Public Structure custType
        <VBFixedString(5)> Public custnum0 As String
        <VBFixedString(40)> Public name0 As String
        <VBFixedString(20)> Public first0 As String
        <VBFixedString(30)> Public contact0 As String
        <VBFixedString(40)> Public add0 As String
        <VBFixedString(30)> Public city0 As String
        <VBFixedString(8)> Public post0 As String
        <VBFixedString(40)> Public Dadd0 As String
        <VBFixedString(30)> Public Dcity0 As String
        <VBFixedString(8)> Public Dpost0 As String
        <VBFixedString(1)> Public add2Tag0 As String
        <VBFixedString(14)> Public ph0 As String
        <VBFixedString(14)> Public fax0 As String
        <VBFixedString(14)> Public MOB0 As String
        <VBFixedString(40)> Public email0 As String
        <VBFixedString(15)> Public code0 As String
        <VBFixedString(15)> Public spare10 As String
        <VBFixedString(14)> Public taxnum0 As String
        <VBFixedString(1)> Public rate0 As String
        <VBFixedString(3)> Public term0 As String
        <VBFixedString(1)> Public md0 As String
        <VBFixedString(1)> Public pointYN0 As String
        ''' <summary>
        ''' Ten characters, the same width as the sale head's points0 and the invoice head's
        ''' pointBAL0.
        ''' </summary>
        <VBFixedString(10)> Public pointBAL0 As String
        <VBFixedString(1)> Public ActType0 As String
        <VBFixedString(5)> Public LINK0 As String
        <VBFixedString(1)> Public locktag0 As String
    End Structure

    ' A stock record of <file>.Pbf (416 bytes a record).
    Public Structure partType
        <VBFixedString(5)> Public recordNum0 As String
        <VBFixedString(15)> Public partnum0 As String
        <VBFixedString(45)> Public partname0 As String
        <VBFixedString(15)> Public catalogNum0 As String
        <VBFixedString(15)> Public groupNam0 As String
        <VBFixedString(40)> Public partnote0 As String
        <VBFixedString(10)> Public cost0 As String
        <VBFixedString(10)> Public Retail0 As String
        <VBFixedString(10)> Public wholeSale0 As String
        <VBFixedString(10)> Public Bulk0 As String
        <VBFixedString(10)> Public Trade0 As String
        <VBFixedString(4)> Public tax0 As String
        <VBFixedString(1)> Public TaxBeforMarkup0 As String
        <VBFixedString(10)> Public Stock0 As String
        <VBFixedString(10)> Public NormHeld0 As String
        <VBFixedString(10)> Public ReOrderAt0 As String
        <VBFixedString(10)> Public bin0 As String
        <VBFixedString(8)> Public PartDate0 As String
        <VBFixedString(1)> Public Points0 As String
        <VBFixedString(30)> Public partpict0 As String
        <VBFixedString(15)> Public LinkPartNum0 As String
        <VBFixedString(5)> Public LinkPartrecnum0 As String
        <VBFixedString(6)> Public LinkPartQut0 As String
        <VBFixedString(1)> Public Musthave0 As String
        <VBFixedString(1)> Public AskCostAt0 As String
        <VBFixedString(1)> Public AskPrice0 As String
        <VBFixedString(1)> Public AskQut0 As String
        <VBFixedString(1)> Public AskDiscount0 As String
        <VBFixedString(1)> Public RollBackCode0 As String
        ' Sales of the part for the month and the year named by SalesMonth0 and SalesYear0.
        <VBFixedString(2)> Public SalesMonth0 As String
        <VBFixedString(4)> Public SalesYear0 As String
        ''' <summary>
        ''' Quantities take 10 characters and amounts 12, the widths of the sale head's totals.
        ''' </summary>
        <VBFixedString(10)> Public MonthQty0 As String
        <VBFixedString(12)> Public MonthSales0 As String
        <VBFixedString(10)> Public YearQty0 As String
        <VBFixedString(12)> Public YearSales0 As String
    End Structure

    Public Structure userType
        <VBFixedString(2)> Public userNum0 As String
        <VBFixedString(14)> Public username0 As String
    End Structure

    Public Structure hotkeyType
        <VBFixedString(20)> Public caption0 As String
        ''' <summary>
        ''' One digit, read by HotKeyEditForm as an index 0 to 8 into pointForm.colorbut. A value
        ''' outside that range is shown as 0.
        ''' </summary>
        <VBFixedString(1)> Public color0 As String
        ''' <summary>
        ''' HotKeyEditForm writes "1", "2" or "3" and treats any other value as "1".
        ''' </summary>
        <VBFixedString(1)> Public hotmode0 As String
        <VBFixedString(20)> Public finddata0 As String
        ''' <summary>
        ''' This flag and the ones after it hold "1" or "0" as HotKeyEditForm writes them.
        ''' </summary>
        <VBFixedString(1)> Public exstend0 As String
        <VBFixedString(1)> Public Precode0 As String
        <VBFixedString(1)> Public AskQut0 As String
        <VBFixedString(1)> Public AskPrice0 As String
        <VBFixedString(1)> Public AskDis0 As String
        <VBFixedString(1)> Public findpartnum0 As String
        <VBFixedString(1)> Public findpartdes0 As String
        <VBFixedString(1)> Public findpartcatalog0 As String
        <VBFixedString(1)> Public findpartgroup0 As String
        <VBFixedString(1)> Public findpartnote0 As String
    End Structure

    ' Util.fil in the working folder: this till and the companies it can open.
    Public Structure utilType
        <VBFixedString(3)> Public ComputerNum0 As String
        <VBFixedString(1)> Public CompanyNum0 As String
        <VBFixedString(40)> Public Bname10 As String
        <VBFixedString(40)> Public Bname20 As String
        <VBFixedString(40)> Public Bname30 As String
        <VBFixedString(40)> Public Bname40 As String
        <VBFixedString(40)> Public Bname50 As String
        ''' <summary>
        ''' Each path pairs with the Bname field of the same number; a path has 100 characters and a
        ''' name 40.
        ''' </summary>
        <VBFixedString(100)> Public Bpath10 As String
        <VBFixedString(100)> Public Bpath20 As String
        <VBFixedString(100)> Public Bpath30 As String
        <VBFixedString(100)> Public Bpath40 As String
        <VBFixedString(100)> Public Bpath50 As String
        <VBFixedString(20)> Public serialNum0 As String
        <VBFixedString(1)> Public windowsXP0 As String
    End Structure

    ' AllSetup.fil (1024 bytes): the company's setup shared by every till.
    Public Structure allSetupType
        <VBFixedString(15)> Public card1name0 As String
        <VBFixedString(15)> Public card2name0 As String
        <VBFixedString(15)> Public card3name0 As String
        <VBFixedString(15)> Public card4name0 As String
        <VBFixedString(15)> Public card5name0 As String
        ''' <summary>
        ''' Eight categories of 3 characters and, below them, eight banks of 2: one each for the
        ''' five cards, eftpos, cheque and cash.
        ''' </summary>
        <VBFixedString(3)> Public card1cat0 As String
        <VBFixedString(3)> Public card2cat0 As String
        <VBFixedString(3)> Public card3cat0 As String
        <VBFixedString(3)> Public card4cat0 As String
        <VBFixedString(3)> Public card5cat0 As String
        <VBFixedString(3)> Public eftposcat0 As String
        <VBFixedString(3)> Public chequecat0 As String
        <VBFixedString(3)> Public cashcat0 As String
        <VBFixedString(2)> Public card1bank0 As String
        <VBFixedString(2)> Public card2bank0 As String
        <VBFixedString(2)> Public card3bank0 As String
        <VBFixedString(2)> Public card4bank0 As String
        <VBFixedString(2)> Public card5bank0 As String
        <VBFixedString(2)> Public eftposbank0 As String
        <VBFixedString(2)> Public chequebank0 As String
        <VBFixedString(2)> Public cashbank0 As String
        <VBFixedString(5)> Public custCardPre0 As String
        <VBFixedString(15)> Public InvCodeName0 As String
        <VBFixedString(15)> Public InvSpareName0 As String
        <VBFixedString(6)> Public InvPerBook0 As String
        <VBFixedString(1)> Public PointsPerDoll0 As String
        <VBFixedString(1)> Public TaxBeforMarkup0 As String
        <VBFixedString(4)> Public taxdefault0 As String
    End Structure

    ' posSetup<till>.fil: the settings of one till.
    Public Structure posSetupType
        ''' <summary>
        ''' Eight characters, the same width as posLineType's FileName0.
        ''' </summary>
        <VBFixedString(8)> Public PartFileName0 As String
        <VBFixedString(1)> Public ivprefix0 As String
        <VBFixedString(1)> Public AllToInvoicing0 As String
        <VBFixedString(1)> Public AddAndPhSet0 As String
        <VBFixedString(1)> Public Alwaysprint0 As String
        <VBFixedString(1)> Public AskchequeNo0 As String
        <VBFixedString(1)> Public AskOrderNo0 As String
        <VBFixedString(1)> Public OrderOnlyUnpaid0 As String
        <VBFixedString(1)> Public autotax0 As String
        <VBFixedString(1)> Public CashOutCk0 As String
        <VBFixedString(1)> Public QCashCk0 As String
        <VBFixedString(1)> Public hidelayby0 As String
        <VBFixedString(1)> Public CustomerAsk0 As String
        <VBFixedString(1)> Public Customerlistshow0 As String
        <VBFixedString(1)> Public StaffAsk0 As String
        <VBFixedString(1)> Public StaffLocked0 As String
        <VBFixedString(1)> Public DontCollate0 As String
        <VBFixedString(1)> Public IAskQut0 As String
        <VBFixedString(1)> Public IAskPrice0 As String
        <VBFixedString(1)> Public IAskDis0 As String
        <VBFixedString(1)> Public findreturn0 As String
        <VBFixedString(1)> Public findpartnum0 As String
        <VBFixedString(1)> Public findpartdes0 As String
        <VBFixedString(1)> Public findpartcatalog0 As String
        <VBFixedString(1)> Public findpartgroup0 As String
        <VBFixedString(1)> Public findpartnote0 As String
        <VBFixedString(1)> Public findFirstName0 As String
        <VBFixedString(1)> Public findName0 As String
        <VBFixedString(1)> Public findAddress0 As String
        <VBFixedString(1)> Public findCity0 As String
        <VBFixedString(1)> Public findPostCode0 As String
        <VBFixedString(1)> Public findPhone0 As String
        <VBFixedString(1)> Public findContact0 As String
        <VBFixedString(1)> Public findSpare0 As String
        <VBFixedString(1)> Public findCode0 As String
        <VBFixedString(1)> Public findmob0 As String
        <VBFixedString(1)> Public findemail0 As String
        <VBFixedString(1)> Public IDockPrint0 As String
        <VBFixedString(1)> Public IusePrinterOpt0 As String
        <VBFixedString(1)> Public IDrawPrint0 As String
        <VBFixedString(1)> Public StopDrawCards0 As String
        <VBFixedString(1)> Public InvLayout0 As String
        <VBFixedString(1)> Public IxTwo0 As String
        <VBFixedString(1)> Public Printlaybyx20 As String
        <VBFixedString(1)> Public Isoundoff0 As String
        <VBFixedString(1)> Public itemsOnPole0 As String
        <VBFixedString(1)> Public poleOn0 As String
        ''' <summary>
        ''' Twenty characters of text for the pole display.
        ''' </summary>
        <VBFixedString(20)> Public poleMess0 As String
        <VBFixedString(1)> Public KeepArchives0 As String
        <VBFixedString(1)> Public KeepDaysTakings0 As String
        <VBFixedString(1)> Public logByInv0 As String
        <VBFixedString(1)> Public MustHave8days0 As String
        <VBFixedString(1)> Public round0 As String
        <VBFixedString(1)> Public showcost0 As String
        <VBFixedString(3)> Public LEFTaline0 As String
        <VBFixedString(3)> Public TOPaline0 As String
        <VBFixedString(30)> Public DockPrinter0 As String
        ''' <summary>
        ''' Six characters each. PrintModule's SendToComPort trims a port name and refuses a blank
        ''' one with a message.
        ''' </summary>
        <VBFixedString(6)> Public DrawComPort0 As String
        <VBFixedString(6)> Public PoleComPort0 As String
    End Structure

    ' invSetup<till>.fil: the invoice books this till reads.
    Public Structure ivSetupType
        <VBFixedString(26)> Public ivprelist0 As String
    End Structure

    ' pinSetup<till>.fil: the PIN, the default salesperson and the modem.
    Public Structure pinSetupType
        ''' <summary>
        ''' PasswordForm trims both this field and the typed PIN before comparing, so the padding of
        ''' a short PIN does not matter.
        ''' </summary>
        <VBFixedString(6)> Public pinChange0 As String
        <VBFixedString(2)> Public user0 As String
        <VBFixedString(6)> Public PhComPort0 As String
        ''' <summary>
        ''' Kept as text. DialComPort takes its baud as text too, and uses 9600 when Val of it is 0
        ''' or less.
        ''' </summary>
        <VBFixedString(6)> Public PhBaudRate0 As String
    End Structure

    Public Structure memoType
        ''' <summary>
        ''' One block of 256 characters; notesType below holds 2000.
        ''' </summary>
        <VBFixedString(256)> Public TextMemo0 As String
    End Structure

    Public Structure notesType
        <VBFixedString(2000)> Public TextNotes0 As String
    End Structure

    Public Structure headType
        <VBFixedString(60)> Public textdata0 As String
    End Structure

    Public Structure catType
        <VBFixedString(30)> Public catname0 As String
    End Structure
#End Region

#Region " Records "
    ''' <summary>
    ''' Single shared records: whatever one form leaves in them is what the next reader sees.
    ''' </summary>
    Public PosTop0 As posTopType
    Public posBot0 As posBotType
    Public lastposline0 As posLineType
    ''' <summary>
    ''' Unlike the other records, it is set from rwmod.blankrec when the module loads. PrnInvDate,
    ''' PrnInvTitle and PrnSend all read it.
    ''' </summary>
    Public IvTopRec0 As invTopType = rwmod.blankrec(New invTopType)
    Public IvToptemp0 As invTopType
    ''' <summary>
    ''' Bounds 0 to 80 give 81 slots, one more than an invoice's 80 lines.
    ''' </summary>
    Public ivlist0(80) As posLineType
    Public IvBot10 As invBot1Type
    Public IvBot20 As invBot2Type
    Public custrec0 As custType
    Public custaray0(1) As custType
    Public custtemparay0(1) As custType
    ''' <summary>
    ''' Declared without a size, so it is Nothing until an array is assigned.
    ''' </summary>
    Public findaray0() As custType
    Public partrec0 As partType
    Public linkpartrec0 As partType
    Public part0(1) As partType
    Public parttemp0(1) As partType
    Public User0(50) As userType
    ''' <summary>
    ''' Bounds 0 to 164. HotKeyEditForm accepts indices 1 to 164 and shows them as pages of 40.
    ''' </summary>
    Public hotkey0(164) As hotkeyType
    Public memo0 As memoType
    Public notes0 As notesType
    ''' <summary>
    ''' Six 60-character lines, indices 0 to 5.
    ''' </summary>
    Public HEAD0(5) As headType
    ''' <summary>
    ''' Indices 0 to 150, each a 30-character name.
    ''' </summary>
    Public catnames0(150) As catType
    Public Utilfile0 As utilType
    Public AllSetup0 As allSetupType
    Public posCompSetup0 As posSetupType
    Public ivCompSetup0 As ivSetupType
    Public pinSetup0 As pinSetupType
#End Region

#Region " Globals "
    Public I, J, K, H, P, CNT As Integer
    Public A As String
    Public D As Integer
    Public computer As String
    Public NetPath As String
    Public bizName As String
    Public tagCompany As Integer
    Public restart As Integer
    ''' <summary>
    ''' The culture's currency symbol, taken once when the module loads. PrnMoney drops it when it
    ''' is the generic sign ChrW(164).
    ''' </summary>
    Public CY As String = System.Globalization.CultureInfo.CurrentCulture.NumberFormat.CurrencySymbol
    Public CF As String = "0.00"
    ''' <summary>
    ''' Set together by loaddate.
    ''' </summary>
    Public dateday0, datemonth0, dateyear0 As String
    Public FILENAME As String
    Public partarayENDI As Integer
    Public temparayENDI As Integer
    Public custendi As Integer
    Public custtempendi As Integer
    Public custrecnum As Integer
    Public custlistindex As Integer
    Public custlistnum As Integer
    Public CUSTNEW As Integer
    Public CUSTfindList As Integer
    Public custeditTag As Integer
    Public csort As Integer = 1
    Public subfind As Integer
    Public FindText As String
    Public FindLett As String
    Public keysfind As String
    Public Eboxtext As TextBox
    Public Rub As String
    ''' <summary>
    ''' PasswordForm only ever sets this to 0, on a wrong PIN, Cancel or a close without OK.
    ''' </summary>
    Public password As Integer
    Public hotmenu As Integer
    Public scrollbut As Integer
    Public SkipPayWizzTag As Integer
    Public cashoutTag As Integer
    Public exportboxs As Integer
    Public doctype As Integer
    Public copys As Integer
    Public pageNum As Integer
    Public taxL As String
    Public Pre As String
    Public InvNumber As Integer
    ''' <summary>
    ''' Declared without a size, like overDue, so both are Nothing until arrays are assigned.
    ''' </summary>
    Public Due() As Decimal
    Public overDue() As Decimal
    Public qty As Decimal
    Public sell As Decimal
    Public tax As Decimal
    Public TaxPer As Decimal
    Public tot As Decimal
    Public tot1 As Decimal
    Public Gtot As Decimal
    Public Round As Decimal
    Public cashout As Decimal
    Public changeamount As String
    Public paidamt As Decimal
    Public temptot As Decimal
    Public tendedtot As Decimal
    ''' <summary>
    ''' These four totals are Double while the other money values are Decimal.
    ''' </summary>
    Public subtot As Double
    Public taxtot As Double
    Public costTot As Double
    Public PointsTot As Double
    Public ivTotAmt As Decimal
    Public ivTotTax As Decimal
    Public ivcashout As Decimal
    Public ivPartPaid As Decimal
    Public ivPointsTot As Long
    ' Print state read by the print helpers.
    Public alinex As Single
    Public aliney As Single
    ''' <summary>
    ''' PrnFont uses "Arial" when the name is blank and 10 when the size is 0 or less.
    ''' </summary>
    Public PFontName As String = "Arial"
    Public PFontSize As Single = 10
    Public PFontBold As Boolean
    Public PFontItalic As Boolean
    Public PFontUnderline As Boolean
    ''' <summary>
    ''' Used for text, lines and outlines. PFillColor is used only to fill a PrintRectangle whose
    ''' fillStyle is 0.
    ''' </summary>
    Public PForeColor As Color = Color.Black
    Public PFillColor As Color = Color.White
    ''' <summary>
    ''' PrnPen uses 0.25 when this is 0 or less.
    ''' </summary>
    Public PDrawWidth As Single = 1
#End Region

    ''' <summary>
    ''' RGB as a Color, for the forms' BackColor and ForeColor.
    ''' </summary>
    Public Function RGB(ByVal red As Integer, ByVal green As Integer, ByVal blue As Integer) As Color
        ' Returns a Color, where Visual Basic's own RGB returns an Integer. Color.FromArgb throws
        ' for any component outside 0 to 255.
        Return Color.FromArgb(red, green, blue)
    End Function

    ''' <summary>
    ''' Book case: the first letter of each word upper case, e.g. "main stock" gives "Main Stock".
    ''' </summary>
    Public Function BCaseF(ByVal text As String) As String
        ' Only the first character and each character after a space are upper-cased; the rest stay
        ' as given, so "mAIN stock" gives "MAIN Stock". An empty text skips the loop and returns
        ' "". Tabs do not start a word.
        Dim t As String = ""
        For I As Integer = 1 To Len(text)
            If I = 1 OrElse Mid(text, I - 1, 1) = " " Then
                t = t & UCase(Mid(text, I, 1))
            Else
                t = t & Mid(text, I, 1)
            End If
        Next
        Return t
    End Function

    ''' <summary>
    ''' Puts key into text at the 0-based caret position pos; length is the text's length. pos is
    ''' left after the key, where the caller puts the caret back.
    ''' </summary>
    Public Function edittext(ByVal text As String, ByVal key As String, ByRef pos As Integer, ByVal length As Integer) As String
        ' pos is kept within 0 to length before use, and Mid returns "" past the end of text. For
        ' example, with text "abc", key "X" and pos 1, the result is "a" & "X" & "bc" = "aXbc",
        ' and pos comes back as 2.
        If pos < 0 Then pos = 0
        If pos > length Then pos = length
        edittext = Mid(text, 1, pos) & key & Mid(text, pos + 1)
        pos = pos + Len(key)
    End Function

    Public Sub loaddate()
        ' Day and month are zero-padded to two digits and the year has four, filling the 2, 2 and
        ' 4 character date fields of the records.
        dateday0 = Format(Now, "dd")
        datemonth0 = Format(Now, "MM")
        dateyear0 = Format(Now, "yyyy")
    End Sub

End Module
